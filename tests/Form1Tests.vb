'Each job of Form1, driven as a user would: radio buttons, combobox picks, typing and buttons.
Public Class Form1Tests

    ' Makes and shows Form1 (so Form1_Load runs), then makes the given choices; Nothing leaves
    ' that choice out.
    Private Shared Function Pick(pipe As String, nb As String, sch As String, lining As String, mode As String, entry As String) As SolbeFen.Form1
        ' The order below matters: a pipe type fills cb_NB and a bore fills cb_P_Sch, so each pick
        ' can only land once the step before it has filled that list.
        Dim f As New SolbeFen.Form1()
        f.Show()
        If pipe = "CS" Then f.Rb_CS_Pipe.Checked = True
        If pipe = "PE" Then f.Rb_P_Pipe.Checked = True
        If nb IsNot Nothing Then f.cb_NB.SelectedItem = nb
        If sch IsNot Nothing Then f.cb_P_Sch.SelectedItem = sch
        If lining IsNot Nothing Then f.cb_L_Thickness.SelectedItem = lining
        ' Any other mode string, Nothing included, leaves both mode buttons untouched.
        If mode = "Flow" Then f.Rb_F_Rate.Checked = True
        If mode = "Velocity" Then f.Rb_Velocity.Checked = True
        ' The entry is always written, so passing "" leaves the line-information box empty, which
        ' ChkInputs counts as missing (see the last test).
        f.txtL_Info.Text = entry
        Return f
    End Function

    ' CS 100 NB, STD.WT, 2 mm lining, sized with the given entry.
    Private Shared Function Sized(mode As String, entry As String) As SolbeFen.Form1
        Dim f = Pick("CS", "100", "STD.WT", "2", mode, entry)
        ' PerformClick runs the size button's Click handler at once, so the discharge label and
        ' grid are filled when this returns.
        f.Btn_Size.PerformClick()
        Return f
    End Function

    Private Shared Function GridRows(f As SolbeFen.Form1) As String()
        ' Rows is a non-generic collection, hence Cast; each row becomes its first three cells
        ' joined by " | ", e.g. "2 | 6.9 | 128", and a Nothing cell joins as an empty string.
        Return f.Size_Grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(" | ", r.Cells(0).Value, r.Cells(1).Value, r.Cells(2).Value)).ToArray()
    End Function

    <Fact>
    Public Sub Start_ShowsVersionAndLiningChoices()
        Using f = Pick(Nothing, Nothing, Nothing, Nothing, Nothing, "")
            Assert.EndsWith(" v1.0", f.Text)
            ' Cast(Of String) also requires every lining item to be a string, not a number.
            Assert.Equal({"0", "1", "2", "3", "4", "5", "6", "7"}, f.cb_L_Thickness.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub PipeType_FillsBoresAndSwitchingClearsTheRest()
        Using f = Pick("CS", "100", "STD.WT", Nothing, Nothing, "")
            Assert.Equal(29, f.cb_NB.Items.Count)
            Assert.Equal("6", f.cb_NB.Items(0))
            ' Switching type after a bore and schedule were picked refills cb_NB and relabels the
            ' schedule column, leaving no schedule list and no wall thickness.
            f.Rb_P_Pipe.Checked = True
            Assert.Equal(31, f.cb_NB.Items.Count)
            Assert.Equal("20", f.cb_NB.Items(0))
            Assert.Equal("Pressure", f.lblP_Sch.Text)
            Assert.Equal(0, f.cb_P_Sch.Items.Count)
            Assert.Equal("", f.lbl_WT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NominalBore_ListsOnlyTheSchedulesTheTableHas()
        Using f = Pick("CS", "100", Nothing, Nothing, Nothing, "")
            Assert.Equal({"STD.WT", "X.S", "SCH40", "SCH80"}, f.cb_P_Sch.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub Schedule_ShowsWallThicknessForBothPipeTypes()
        Using f = Pick("CS", "100", "STD.WT", Nothing, Nothing, "")
            Assert.Equal("6.02", f.lbl_WT.Text)
        End Using
        ' For PE the bore is 110 and the schedule box holds pressure classes such as PN10.
        Using f = Pick("PE", "110", "PN10", Nothing, Nothing, "")
            Assert.Equal("6.6", f.lbl_WT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LineInformation_SetsUnitsAndFocusPicksFlowRate()
        Using f = Pick(Nothing, Nothing, Nothing, Nothing, Nothing, "")
            ' Focus only takes effect on a shown form, which Pick ensures; entering the box checks
            ' flow rate when no mode was picked.
            f.txtL_Info.Focus()
            Assert.True(f.Rb_F_Rate.Checked)
            Assert.Equal("m^3/hr", f.lblL_Units.Text)
            f.Rb_Velocity.Checked = True
            Assert.Equal("m/s", f.lblL_Units.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SelectSize_FlowRateBelowTheSmallestSizeListsItsFirstTwoPressures()
        Using f = Sized("Flow", "100")
            ' 100 m^3/hr is 100 × 1000 / 3600 = 27.78 l/s, shown to two decimals.
            Assert.Equal("Air Discharge: 27.78 l/s", f.lbl_ADischarge.Text)
            Assert.Equal({"2 | 6.9 | 128", "2 | 10.3 | 156"}, GridRows(f))
        End Using
    End Sub

    <Fact>
    Public Sub Reset_ClearsEveryChoiceAndTheResult()
        Using f = Sized("Flow", "100")
            f.btb_Reset.PerformClick()
            Assert.False(f.Rb_CS_Pipe.Checked Or f.Rb_P_Pipe.Checked Or f.Rb_F_Rate.Checked Or f.Rb_Velocity.Checked)
            Assert.Equal(0, f.cb_NB.Items.Count)
            Assert.Equal(0, f.cb_P_Sch.Items.Count)
            Assert.Equal(-1, f.cb_L_Thickness.SelectedIndex)
            Assert.Equal("", f.txtL_Info.Text & f.lbl_WT.Text & f.lblL_Units.Text & f.lbl_ADischarge.Text)
            Assert.Equal(0, f.Size_Grid.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SelectSize_VelocityModeGivesBoreAreaTimesVelocity()
        Using f = Sized("Velocity", "2")
            ' At 2 m/s, 15.17 l/s means a bore area near 0.007585 m², the area left inside this
            ' pipe's 6.02 mm wall and 2 mm lining.
            Assert.Equal("Air Discharge: 15.17 l/s", f.lbl_ADischarge.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SelectSize_BracketedLastColumnAndTooLargeDischarges()
        Using f = Sized("Flow", "5000")
            ' 5000 m^3/hr is 1,388.89 l/s, shown with a thousands separator; both expected rows at
            ' 6 carry 1403 and 1610, above that discharge.
            Assert.Equal("Air Discharge: 1,388.89 l/s", f.lbl_ADischarge.Text)
            Assert.Equal({"6 | 10.3 | 1403", "6 | 13.8 | 1610"}, GridRows(f))
        End Using
        Using f = Sized("Flow", "28800")
            ' 28800 m^3/hr is 8000 l/s, and only one row is expected.
            Assert.Equal({"12 | 24.1 | 8301"}, GridRows(f))
        End Using
        ' 36000 m^3/hr is 10000 l/s, and no row is expected.
        Using f = Sized("Flow", "36000")
            Assert.Empty(GridRows(f))
        End Using
    End Sub

    <Fact>
    Public Sub ChkInputs_FalseForEachMissingChoice()
        ' Only this call has every choice; each later one leaves something out against it.
        Assert.True(Pick("CS", "100", "STD.WT", "2", "Flow", "100").ChkInputs())
        Assert.False(Pick(Nothing, Nothing, Nothing, "2", "Flow", "100").ChkInputs())
        Assert.False(Pick("CS", "100", "STD.WT", "2", Nothing, "100").ChkInputs())
        ' Without a bore the schedule list stays empty, so both are left out together.
        Assert.False(Pick("CS", Nothing, Nothing, "2", "Flow", "100").ChkInputs())
        Assert.False(Pick("CS", "100", Nothing, "2", "Flow", "100").ChkInputs())
        Assert.False(Pick("CS", "100", "STD.WT", Nothing, "Flow", "100").ChkInputs())
        ' An empty entry counts as missing too.
        Assert.False(Pick("CS", "100", "STD.WT", "2", "Flow", "").ChkInputs())
    End Sub

End Class
