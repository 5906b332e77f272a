Public Class Form1

    'Table Implementations
    'CS Pipes

    ' System Defaults
    Public version As String = "1.0"
    Public i, j As Integer
    Public WT As String
    Public NB As String
    Public Sch As String
    Public pipeID As String
    Public pipeOD As String
    Public Lthk As String
    Public Linfo As String
    Public AirDischarge As String
    Public FlowRate, Velocity As Double

    ''' <summary>
    ''' Row 0 holds the headings; column 0 is NB, column 1 is OD, and columns 2 to 9 are wall
    ''' thickness in mm per schedule, all stored as strings.
    ''' </summary>
    Public Table_CS As Object = {{"NB (mm)", "OD", "STD.WT", "X.S", "SCH10", "SCH20", "SCH30", "SCH40", "SCH60", "SCH80"}, {"6", "10.3", "1.73", "2.41", "SCH NA", "SCH NA", "SCH NA", "1.73", "SCH NA", "2.41"}, {"8", "13.7", "2.24", "3.02", "SCH NA", "SCH NA", "SCH NA", "2.24", "SCH NA", "3.02"}, {"10", "17.1", "2.31", "3.2", "SCH NA", "SCH NA", "SCH NA", "2.31", "SCH NA", "3.2"}, {"15", "21.3", "2.77", "3.73", "SCH NA", "SCH NA", "SCH NA", "2.77", "SCH NA", "3.73"}, {"20", "26.7", "2.87", "3.91", "SCH NA", "SCH NA", "SCH NA", "2.87", "SCH NA", "3.91"}, {"25", "33.4", "3.38", "4.55", "SCH NA", "SCH NA", "SCH NA", "3.38", "SCH NA", "4.55"}, {"32", "42.2", "3.56", "4.85", "SCH NA", "SCH NA", "SCH NA", "3.56", "SCH NA", "4.85"}, {"40", "48.3", "3.68", "5.08", "SCH NA", "SCH NA", "SCH NA", "3.68", "SCH NA", "5.08"}, {"50", "60.3", "3.91", "5.54", "SCH NA", "SCH NA", "SCH NA", "3.91", "SCH NA", "5.54"}, {"65", "73", "5.16", "7.01", "SCH NA", "SCH NA", "SCH NA", "5.16", "SCH NA", "7.01"}, {"80", "88.9", "5.49", "7.62", "SCH NA", "SCH NA", "SCH NA", "5.49", "SCH NA", "7.62"}, {"90", "101.6", "5.74", "8.08", "SCH NA", "SCH NA", "SCH NA", "5.74", "SCH NA", "8.08"}, {"100", "114.3", "6.02", "8.56", "SCH NA", "SCH NA", "SCH NA", "6.02", "SCH NA", "8.56"}, {"125", "141.3", "6.55", "9.53", "SCH NA", "SCH NA", "SCH NA", "6.55", "SCH NA", "9.53"}, {"150", "168.3", "7.11", "10.97", "SCH NA", "SCH NA", "SCH NA", "7.11", "SCH NA", "10.97"}, {"200", "219.1", "8.18", "12.7", "SCH NA", "6.35", "7.04", "8.18", "10.31", "12.7"}, {"250", "273", "9.27", "12.7", "SCH NA", "6.35", "7.8", "9.27", "12.7", "15.09"}, {"300", "323.8", "9.53", "12.7", "SCH NA", "6.35", "8.38", "10.31", "14.27", "17.48"}, {"350", "355.6", "9.53", "12.7", "6.35", "7.92", "9.53", "11.13", "15.09", "19.05"}, {"400", "406.4", "9.53", "12.7", "6.35", "7.92", "9.53", "12.7", "16.66", "21.44"}, {"450", "457.2", "9.53", "12.7", "6.35", "7.92", "11.13", "14.27", "19.05", "23.83"}, {"500", "508", "9.53", "12.7", "6.35", "9.53", "12.7", "15.09", "20.62", "26.19"}, {"600", "610", "9.53", "12.7", "6.35", "9.53", "14.27", "17.48", "24.61", "30.96"}, {"650", "660.4", "9.53", "12.7", "7.92", "12.7", "SCH NA", "SCH NA", "SCH NA", "SCH NA"}, {"700", "711.2", "9.53", "12.7", "7.92", "12.7", "15.88", "SCH NA", "SCH NA", "SCH NA"}, {"750", "762", "9.53", "12.7", "7.92", "12.7", "15.88", "SCH NA", "SCH NA", "SCH NA"}, {"800", "812.8", "9.53", "12.7", "7.92", "12.7", "15.88", "17.48", "SCH NA", "SCH NA"}, {"900", "914.4", "9.53", "12.7", "7.92", "12.7", "15.88", "19.05", "SCH NA", "SCH NA"}, {"1000", "1016", "9.53", "12.7", "SCH NA", "SCH NA", "SCH NA", "SCH NA", "SCH NA", "SCH NA"}}

    'PE Pipes - WT in mm
    Public Table_PE As Object = {{"Pressure", "PN3.2", "PN4", "PN5", "PN6.4", "PN8", "PN9.6", "PN10", "PN16", "PN20", "PN25", "PN32", "PN 40"}, {"20", "NA", "NA", "NA", "NA", "NA", "NA", "NA", "1.9", "2.3", "2.8", "3.4", "4.1"}, {"25", "NA", "NA", "NA", "NA", "NA", "NA", "1.8", "2.3", "2.8", "3.5", "4.2", "5.1"}, {"32", "NA", "NA", "NA", "NA", "NA", "1.8", "1.9", "2.9", "3.6", "4.4", "5.4", "6.5"}, {"40", "NA", "NA", "NA", "1.8", "1.9", "2.3", "2.4", "3.7", "4.5", "5.5", "6.7", "8.1"}, {"50", "NA", "NA", "1.8", "2", "2.4", "2.9", "3", "4.6", "5.6", "6.9", "8.3", "10.1"}, {"63", "NA", "1.8", "2", "2.5", "3", "3.6", "3.8", "5.8", "7.1", "8.6", "10.5", "12.7"}, {"75", "1.5", "1.9", "2.3", "2.9", "3.6", "4.3", "4.5", "6.8", "8.4", "10.3", "12.5", "15.1"}, {"90", "1.8", "2.2", "2.8", "3.5", "4.3", "5.1", "5.4", "8.2", "10.1", "12.3", "15", "18.1"}, {"110", "2.2", "2.7", "3.4", "4.2", "5.3", "6.3", "6.6", "10", "12.3", "15.1", "18.3", "22.1"}, {"125", "2.5", "3.1", "3.9", "4.8", "6", "7.1", "7.4", "11.4", "14", "17.1", "20.8", "25.1"}, {"140", "2.8", "3.5", "4.3", "5.4", "6.7", "8", "8.3", "12.7", "15.7", "19.2", "23.3", "28.1"}, {"160", "3.2", "4", "4.9", "6.2", "7.7", "9.1", "9.5", "14.6", "17.9", "21.9", "26.6", "32.1"}, {"180", "3.6", "4.4", "5.5", "6.9", "8.6", "10.2", "10.7", "16.4", "20.1", "24.5", "29.9", "36.1"}, {"200", "3.9", "4.9", "6.2", "7.7", "9.6", "11.4", "11.9", "18.2", "22.4", "27.4", "33.2", "40.1"}, {"225", "4.4", "5.5", "6.9", "8.6", "10.8", "12.8", "13.4", "20.5", "25.2", "30.8", "37.4", "45.1"}, {"250", "4.9", "6.2", "7.7", "9.6", "11.9", "14.2", "14.8", "22.7", "27.9", "34.2", "41.6", "50.1"}, {"280", "5.5", "6.9", "8.6", "10.7", "13.4", "15.9", "16.6", "25.4", "31.3", "38.3", "46.5", "56.2"}, {"315", "6.2", "7.7", "9.7", "12.1", "15", "17.9", "18.7", "28.6", "35.2", "43.1", "52.3", "63.2"}, {"355", "7", "8.7", "10.9", "13.6", "16.9", "20.1", "21.1", "32.2", "39.7", "48.5", "59", "NA"}, {"400", "7.9", "9.8", "12.3", "15.3", "19.1", "22.7", "23.7", "36.3", "44.7", "54.7", "66.5", "NA"}, {"450", "8.8", "11", "13.8", "17.2", "21.5", "25.5", "26.7", "40.9", "50.3", "61.5", "NA", "NA"}, {"500", "9.8", "12.3", "15.3", "19.1", "23.9", "28.4", "29.7", "45.4", "55.8", "68.3", "NA", "NA"}, {"560", "11", "13.7", "17.2", "21.4", "26.7", "31.7", "33.2", "50.8", "62.5", "NA", "NA", "NA"}, {"630", "12.3", "15.4", "19.3", "24.1", "30", "35.7", "37.4", "57.2", "NA", "NA", "NA", "NA"}, {"710", "13.9", "17.4", "21.8", "27.2", "33.9", "40.2", "42.1", "64.5", "NA", "NA", "NA", "NA"}, {"800", "15.7", "19.6", "24.5", "30.6", "38.1", "45.3", "47.4", "72.7", "NA", "NA", "NA", "NA"}, {"900", "17.6", "22", "27.6", "34.4", "42.9", "51", "53.3", "81.8", "NA", "NA", "NA", "NA"}, {"1000", "19.8", "24.5", "30.6", "38.2", "47.7", "56.7", "59.3", "90.9", "NA", "NA", "NA", "NA"}, {"1200", "23.5", "29.4", "36.7", "46.9", "57.2", "68", "70.6", "NA", "NA", "NA", "NA", "NA"}, {"1400", "NA", "34.3", "42.9", "53.5", "66.7", "79.2", "82.4", "NA", "NA", "NA", "NA", "NA"}, {"1600", "31.4", "39.2", "49", "61.2", "76.2", "90.6", "94.1", "NA", "NA", "NA", "NA", "NA"}
}
    'Table of Pipe wall thickness

    Public Table_LThickness As Object = {"0", "1", "2", "3", "4", "5", "6", "7"}
    ' Table of Lining Thickness (mm)

    Public Table_AirDcharge As Object = {{0.0, 6.9, 10.3, 13.8, 17.2, 20.7, 24.1}, {2.0, 128.0, 156.0, 179.0, 199.0, 216.0, 231.0}, {3.0, 288.0, 351.0, 402.0, 447.0, 485.0, 519.0}, {4.0, 512.0, 623.0, 715.0, 794.0, 863.0, 922.0}, {6.0, 1153.0, 1403.0, 1610.0, 1787.0, 1941.0, 2075.0}, {8.0, 2049.0, 2494.0, 2862.0, 3176.0, 3451.0, 3689.0}, {10.0, 3202.0, 3897.0, 4471.0, 4963.0, 5392.0, 5765.0}, {12.0, 4611.0, 5611.0, 6438.0, 7146.0, 7765.0, 8301.0}}
    ' AirDischarge DictionaryTable_AirDcharge

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblP_Sch.Text = "Pipe Schedule"

        ' UBound of this one-dimensional array is 7, giving lining choices of 0 to 7 mm.
        For i = 0 To UBound(Table_LThickness)
            cb_L_Thickness.Items.Add(Table_LThickness(i))
        Next
        'Populate the Lining thickness combobox by calling the Look Up Table

        Me.Text = Me.Text & " v" & version
        'Show Version Number

        Me.Show()
    End Sub

    Private Sub RbCS_Pipe_CheckedChanged(sender As Object, e As EventArgs) Handles Rb_CS_Pipe.CheckedChanged

        ' Clearing the lists and selections makes NB, schedule and lining be picked again for the
        ' new material, so values from the other table are not reused.
        cb_NB.Items.Clear()
        cb_NB.SelectedIndex = -1
        cb_P_Sch.Items.Clear()
        cb_P_Sch.SelectedIndex = -1
        cb_L_Thickness.SelectedIndex = -1
        lbl_WT.Text = ""
        lblP_Sch.Text = "Pipe Schedule"
        lbl_ADischarge.Text = ""

        ' Starting at 1 skips the header row; the index mapping in cbNB_SelectedIndexChanged
        ' depends on this order.
        For i = 1 To UBound(Table_CS)
            cb_NB.Items.Add(Table_CS(i, 0))
        Next
        'Populate the combobox by calling the Look Up Table

        NB = cb_NB.SelectedIndex
    End Sub

    Private Sub RbF_Rate_CheckedChanged(sender As Object, e As EventArgs) Handles Rb_F_Rate.CheckedChanged
        txtL_Info.Clear()
        lblL_Units.Text = "m^3/hr"
    End Sub

    Private Sub RbVelocity_CheckedChanged(sender As Object, e As EventArgs) Handles Rb_Velocity.CheckedChanged
        txtL_Info.Clear()
        lblL_Units.Text = "m/s"
    End Sub

    Private Sub RbP_Pipe_CheckedChanged(sender As Object, e As EventArgs) Handles Rb_P_Pipe.CheckedChanged

        cb_NB.Items.Clear()
        cb_NB.SelectedIndex = -1
        cb_P_Sch.Items.Clear()
        cb_P_Sch.SelectedIndex = -1
        cb_L_Thickness.SelectedIndex = -1
        lbl_WT.Text = ""
        lbl_ADischarge.Text = ""
        lblP_Sch.Text = "Pressure"

        ' Starting at 1 skips the header row, keeping combobox index k equal to table row k+1.
        For i = 1 To UBound(Table_PE)
            cb_NB.Items.Add(Table_PE(i, 0))
        Next
        'Populate the combobox by calling the Look Up Table

    End Sub

    Public Function ChkInputs()

        Dim result As Boolean = True

        If Rb_CS_Pipe.Checked = False And Rb_P_Pipe.Checked = False Then
            result = False
        End If

        If Rb_F_Rate.Checked = False And Rb_Velocity.Checked = False Then
            result = False
        End If

        ' All three pipe selections must be made before sizing; the schedule list refills whenever
        ' NB changes.
        If cb_L_Thickness.SelectedIndex = -1 _
            Or cb_NB.SelectedIndex = -1 _
            Or cb_P_Sch.SelectedIndex = -1 Then
            result = False
        End If

        ' Empty or non-numeric entries stop the calculation before any text is converted to a
        ' number.
        If IsNumeric(txtL_Info.Text) = False Then
            result = False
        End If


        Return result

    End Function

    Private Sub Btn_Size_Click(sender As Object, e As EventArgs) Handles Btn_Size.Click
        If ChkInputs() = False Then
            MsgBox("Check Inputs")
        Else
            Me.Cursor = Cursors.WaitCursor

            Lthk = cb_L_Thickness.SelectedItem     'Lining Thickness

            ' These are late-bound String fields converted to numbers, all in mm, with the lining
            ' taken off both sides. For CS 100 NB at STD.WT: 114.3 - 2*6.02 - 2*2 = 98.26.
            pipeID = pipeOD - (2 * WT) - (2 * Lthk)      'pipeID

            ' With Exit While this runs at most once and acts as an If on the input mode.
            While Rb_F_Rate.Checked = True     'Calculate FlowRate to Velocity

                FlowRate = txtL_Info.Text

                ' Dividing m³/h by 3.6 gives l/s, and l/s over an area in mm² times 1000 gives
                ' m/s. For 100 m³/h in a 98.26 mm bore: 27.78 / 7583.0 * 1000 = 3.66 m/s.
                Velocity = FlowRate / 3.6 / ((pipeID ^ 2 / 4) * 3.14159265) * 1000

                'Divide by 3.6 for m3/h to l/s
                'Remove the factor of 1000 to return to m/s from mm/s
                Exit While
            End While

            While Rb_Velocity.Checked = True

                Velocity = txtL_Info.Text

                Exit While
            End While

            ' Area in mm² times m/s, divided by 1000, gives l/s. In flow mode this returns the
            ' entered flow in l/s, e.g. 3.66 m/s at 98.26 mm gives 27.78 l/s.
            AirDischarge = 3.14159265 * ((pipeID ^ 2 / 1000) / 4) * Velocity   'Calculate Air Discharge

            ' FormatNumber returns text, so from here on AirDischarge is the rounded two-decimal
            ' string, both for display and for the table comparisons.
            AirDischarge = FormatNumber(AirDischarge, 2)         'Output 2 Decimal Places

            lbl_ADischarge.Text = "Air Discharge" & ": " & AirDischarge & " l/s"       'Display result

            Dim MyTable As New DataTable         'Define MyTable
            MyTable.Columns.Add("Size")             'Add Two Columns
            MyTable.Columns.Add("Differential Pressure")

            Dim DTR As DataRow = MyTable.NewRow         'Add a Data Row for the headings
            DTR("Size") = "inch"                        'Add the Headings
            DTR("Differential Pressure") = "Bar"

            ' Rows from the previous click are removed before new ones are added.
            Size_Grid.Rows.Clear()               'Clear DataGridView Before New Execution

            Dim count As Integer = 0    'Initialise Counter to count no. of rows

            ' Row 0 holds the differential pressures and column 0 the valve sizes; every other
            ' cell is the discharge in l/s for that size and pressure. For each size the loop
            ' looks for two adjacent pressure columns, j-1 and j, whose discharges bracket
            ' AirDischarge, and lists columns j and j+1.
            For i = 1 To UBound(Table_AirDcharge)
                For j = 2 To UBound(Table_AirDcharge, 2)     'Loop Through each row and column of the LookupTable

                    ' Both tests are strict, so a discharge exactly equal to a table value matches
                    ' neither branch for that cell. AirDischarge is a String here and is converted
                    ' to Double for the comparison.
                    If AirDischarge > Table_AirDcharge(i, j - 1) Then
                        If AirDischarge < Table_AirDcharge(i, j) Then   'If Air Discharge is >x but <x+1 then proceed
                            count = count + 1

                            DTR("Differential Pressure") = Table_AirDcharge(0, j)     'BAR
                            DTR("Size") = Table_AirDcharge(i, 0)

                            Size_Grid.Rows.Add(Table_AirDcharge(i, 0), Table_AirDcharge(0, j), Table_AirDcharge(i, j))
                            'Row Input Values

                            'we modifiy j+1, i stays the same
                            If j < UBound(Table_AirDcharge, 2) Then
                                ' This guard keeps j+1 within the last pressure column.
                                Size_Grid.Rows.Add(Table_AirDcharge(i, 0), Table_AirDcharge(0, j + 1), Table_AirDcharge(i, j + 1))
                            End If
                            'Second Row Input Values
                        End If

                    ElseIf (AirDischarge < Table_AirDcharge(i, j - 1)) Then
                        ' it might be greater to row first [i-1,j] if its on 3rd column

                        If j = 2 Then
                            ' When AirDischarge is below a size's lowest-pressure discharge and
                            ' nothing has been listed yet, that size's first two pressures are
                            ' shown and the search stops. With 27.78 l/s, row 1 gives size 2 at
                            ' 6.9 (128) and 10.3 (156).
                            If count < 1 Then
                                Size_Grid.Rows.Add(Table_AirDcharge(i, 0), Table_AirDcharge(0, j - 1), Table_AirDcharge(i, j - 1))
                                'Row Input Values

                                'we modifiy j+1, i stays the same
                                Size_Grid.Rows.Add(Table_AirDcharge(i, 0), Table_AirDcharge(0, j), Table_AirDcharge(i, j))
                                'Second Row Input Values

                                GoTo SizingDone
                            End If
                        End If
                    End If
                Next
            Next

SizingDone:
            ' This is reached after the loops or through the GoTo, so the cursor is restored
            ' either way.
            Me.Cursor = Cursors.Default


        End If

    End Sub

    Private Sub cbP_Sch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_P_Sch.SelectedIndexChanged

        ' Here NB holds the item text and is matched against column 0, while the NB handler stores
        ' the index in the same field.
        NB = cb_NB.SelectedItem
        Sch = cb_P_Sch.SelectedItem

        'Call WT From Table

        While Rb_CS_Pipe.Checked = True

            For i = 1 To UBound(Table_CS)


                If NB = Table_CS(i, 0) Then
                    'if the selected nominal bore (NB) is equal to any of the NB's
                    'in the table, go to that row [i,0]

                    For j = 1 To UBound(Table_CS)

                        If Sch = Table_CS(0, j) Then
                            'if the selected Schedule (Sch) is equal to any of the SCH's
                            'in the table, go to the row of the NB and column of the Sch [i,j]

                            WT = Table_CS(i, j)
                            pipeOD = Table_CS(i, 1)

                            ' Exit While leaves both For loops and the While together after the
                            ' first NB and schedule match.
                            Exit While

                        End If
                    Next
                End If

            Next

        End While

        While Rb_P_Pipe.Checked = True

            For i = 1 To UBound(Table_PE)

                If NB = Table_PE(i, 0) Then

                    For j = 1 To UBound(Table_PE)

                        If Sch = Table_PE(0, j) Then

                            WT = Table_PE(i, j)
                            ' PE rows are keyed by outside diameter, so column 0 is used as the OD
                            ' and the cells hold wall thickness in mm.
                            pipeOD = Table_PE(i, 0)

                            Exit While

                        End If
                    Next
                End If

            Next

        End While

        lbl_WT.Text = WT

    End Sub

    Private Sub cbNB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_NB.SelectedIndexChanged

        ' This stores the index, not the text. Items were added from table row 1 in order, so
        ' index k is table row k+1, which is what the lookups below rely on.
        NB = cb_NB.SelectedIndex

        While Rb_P_Pipe.Checked = True
            cb_P_Sch.Items.Clear()

            ' Columns 1 to 12 are all the PE pressure classes; a cell containing "NA" means that
            ' class is not listed for the size.
            For j = 1 To 12
                If InStr(Table_PE(NB + 1, j), "NA") = 0 Then
                    cb_P_Sch.Items.Add(Table_PE(0, j))
                End If

            Next

            Exit While
        End While

        While Rb_CS_Pipe.Checked = True
            cb_P_Sch.Items.Clear()

            ' Columns 0 and 1 are NB and OD, so only columns 2 to 9 are schedules; "SCH NA" cells
            ' are skipped.
            For j = 2 To 9

                If InStr(Table_CS(NB + 1, j), "NA") = 0 Then
                    cb_P_Sch.Items.Add(Table_CS(0, j))
                End If

            Next

            Exit While
        End While

    End Sub

    Private Sub btb_Reset_Click(sender As Object, e As EventArgs) Handles btb_Reset.Click

        ' Unchecking a pipe type refills cb_NB through its handler, so it is done before the lists
        ' are cleared.
        Rb_CS_Pipe.Checked = False
        Rb_P_Pipe.Checked = False
        cb_L_Thickness.SelectedIndex = -1
        cb_NB.Items.Clear()
        cb_P_Sch.Items.Clear()
        txtL_Info.Clear()
        lbl_WT.Text = ""
        Size_Grid.Rows.Clear()
        Rb_F_Rate.Checked = False
        Rb_Velocity.Checked = False
        lblL_Units.Text = ""
        lbl_ADischarge.Text = ""

    End Sub


    ''' <summary>
    ''' Choosing a mode on first focus gives the units label a value; setting Checked fires
    ''' RbF_Rate_CheckedChanged, which clears the box.
    ''' </summary>
    Private Sub txtL_Info_GotFocus(sender As Object, e As EventArgs) Handles txtL_Info.GotFocus

        If Rb_F_Rate.Checked = False And Rb_Velocity.Checked = False Then

            Rb_F_Rate.Checked = True

        End If

    End Sub

End Class
