<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Size_Grid = New System.Windows.Forms.DataGridView()
        Me.DGV_Size = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_DPres = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaxAD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbL_Info = New System.Windows.Forms.GroupBox()
        Me.tlp_LInfo = New System.Windows.Forms.TableLayoutPanel()
        Me.lblL_Units = New System.Windows.Forms.Label()
        Me.tlp_LInfoType = New System.Windows.Forms.TableLayoutPanel()
        Me.Rb_F_Rate = New System.Windows.Forms.RadioButton()
        Me.Rb_Velocity = New System.Windows.Forms.RadioButton()
        Me.txtL_Info = New System.Windows.Forms.TextBox()
        Me.Btn_Size = New System.Windows.Forms.Button()
        Me.gbP_Info = New System.Windows.Forms.GroupBox()
        Me.tlp_PInfo = New System.Windows.Forms.TableLayoutPanel()
        Me.tlp_PType = New System.Windows.Forms.TableLayoutPanel()
        Me.Rb_P_Pipe = New System.Windows.Forms.RadioButton()
        Me.Rb_CS_Pipe = New System.Windows.Forms.RadioButton()
        Me.lbl_WT = New System.Windows.Forms.Label()
        Me.cb_L_Thickness = New System.Windows.Forms.ComboBox()
        Me.lblL_Thickness = New System.Windows.Forms.Label()
        Me.cb_P_Sch = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblNB = New System.Windows.Forms.Label()
        Me.cb_NB = New System.Windows.Forms.ComboBox()
        Me.lblP_Sch = New System.Windows.Forms.Label()
        Me.lbP_Type = New System.Windows.Forms.Label()
        Me.lbl_ADischarge = New System.Windows.Forms.Label()
        Me.tlp_Inputs = New System.Windows.Forms.TableLayoutPanel()
        Me.tlp_Buttons = New System.Windows.Forms.TableLayoutPanel()
        Me.btb_Reset = New System.Windows.Forms.Button()
        Me.tlp_Form1 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlp_Output = New System.Windows.Forms.TableLayoutPanel()
        Me.tlp_Logos = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.Size_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbL_Info.SuspendLayout()
        Me.tlp_LInfo.SuspendLayout()
        Me.tlp_LInfoType.SuspendLayout()
        Me.gbP_Info.SuspendLayout()
        Me.tlp_PInfo.SuspendLayout()
        Me.tlp_PType.SuspendLayout()
        Me.tlp_Inputs.SuspendLayout()
        Me.tlp_Buttons.SuspendLayout()
        Me.tlp_Form1.SuspendLayout()
        Me.tlp_Output.SuspendLayout()
        Me.tlp_Logos.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Label2"
        '
        'Size_Grid
        '
        Me.Size_Grid.AllowUserToAddRows = False
        Me.Size_Grid.AllowUserToDeleteRows = False
        Me.Size_Grid.AllowUserToResizeColumns = False
        Me.Size_Grid.AllowUserToResizeRows = False
        Me.Size_Grid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.Size_Grid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Size_Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGV_Size, Me.DGV_DPres, Me.MaxAD})
        Me.Size_Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Size_Grid.Location = New System.Drawing.Point(3, 130)
        Me.Size_Grid.Name = "Size_Grid"
        Me.Size_Grid.ReadOnly = True
        Me.Size_Grid.RowHeadersVisible = False
        Me.Size_Grid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.Size_Grid.RowTemplate.Height = 25
        Me.Size_Grid.Size = New System.Drawing.Size(397, 162)
        Me.Size_Grid.TabIndex = 2
        '
        'DGV_Size
        '
        Me.DGV_Size.HeaderText = "Size (inch)"
        Me.DGV_Size.Name = "DGV_Size"
        Me.DGV_Size.ReadOnly = True
        Me.DGV_Size.Width = 81
        '
        'DGV_DPres
        '
        Me.DGV_DPres.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGV_DPres.HeaderText = "Differential Pressure (KPa)"
        Me.DGV_DPres.Name = "DGV_DPres"
        Me.DGV_DPres.ReadOnly = True
        Me.DGV_DPres.Width = 155
        '
        'MaxAD
        '
        Me.MaxAD.HeaderText = "Max. Air Discharge (l/s)"
        Me.MaxAD.Name = "MaxAD"
        Me.MaxAD.ReadOnly = True
        Me.MaxAD.Width = 142
        '
        'gbL_Info
        '
        Me.gbL_Info.Controls.Add(Me.tlp_LInfo)
        Me.gbL_Info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbL_Info.Location = New System.Drawing.Point(3, 181)
        Me.gbL_Info.Name = "gbL_Info"
        Me.gbL_Info.Size = New System.Drawing.Size(309, 72)
        Me.gbL_Info.TabIndex = 0
        Me.gbL_Info.TabStop = False
        Me.gbL_Info.Text = "Line Information"
        '
        'tlp_LInfo
        '
        Me.tlp_LInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlp_LInfo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlp_LInfo.ColumnCount = 3
        Me.tlp_LInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.36842!))
        Me.tlp_LInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.63158!))
        Me.tlp_LInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tlp_LInfo.Controls.Add(Me.lblL_Units, 2, 0)
        Me.tlp_LInfo.Controls.Add(Me.tlp_LInfoType, 0, 0)
        Me.tlp_LInfo.Controls.Add(Me.txtL_Info, 1, 0)
        Me.tlp_LInfo.Location = New System.Drawing.Point(8, 19)
        Me.tlp_LInfo.Name = "tlp_LInfo"
        Me.tlp_LInfo.RowCount = 1
        Me.tlp_LInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_LInfo.Size = New System.Drawing.Size(296, 51)
        Me.tlp_LInfo.TabIndex = 6
        '
        'lblL_Units
        '
        Me.lblL_Units.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL_Units.AutoSize = True
        Me.lblL_Units.Location = New System.Drawing.Point(226, 19)
        Me.lblL_Units.Name = "lblL_Units"
        Me.lblL_Units.Size = New System.Drawing.Size(67, 13)
        Me.lblL_Units.TabIndex = 4
        '
        'tlp_LInfoType
        '
        Me.tlp_LInfoType.ColumnCount = 1
        Me.tlp_LInfoType.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_LInfoType.Controls.Add(Me.Rb_F_Rate, 0, 0)
        Me.tlp_LInfoType.Controls.Add(Me.Rb_Velocity, 0, 1)
        Me.tlp_LInfoType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp_LInfoType.Location = New System.Drawing.Point(3, 3)
        Me.tlp_LInfoType.Name = "tlp_LInfoType"
        Me.tlp_LInfoType.RowCount = 2
        Me.tlp_LInfoType.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_LInfoType.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_LInfoType.Size = New System.Drawing.Size(100, 45)
        Me.tlp_LInfoType.TabIndex = 5
        '
        'Rb_F_Rate
        '
        Me.Rb_F_Rate.AutoSize = True
        Me.Rb_F_Rate.Location = New System.Drawing.Point(3, 3)
        Me.Rb_F_Rate.Name = "Rb_F_Rate"
        Me.Rb_F_Rate.Size = New System.Drawing.Size(73, 16)
        Me.Rb_F_Rate.TabIndex = 2
        Me.Rb_F_Rate.TabStop = True
        Me.Rb_F_Rate.Text = "Flow Rate"
        Me.Rb_F_Rate.UseVisualStyleBackColor = True
        '
        'Rb_Velocity
        '
        Me.Rb_Velocity.AutoSize = True
        Me.Rb_Velocity.Location = New System.Drawing.Point(3, 25)
        Me.Rb_Velocity.Name = "Rb_Velocity"
        Me.Rb_Velocity.Size = New System.Drawing.Size(62, 17)
        Me.Rb_Velocity.TabIndex = 2
        Me.Rb_Velocity.TabStop = True
        Me.Rb_Velocity.Text = "Velocity"
        Me.Rb_Velocity.UseVisualStyleBackColor = True
        '
        'txtL_Info
        '
        Me.txtL_Info.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtL_Info.Location = New System.Drawing.Point(109, 15)
        Me.txtL_Info.Name = "txtL_Info"
        Me.txtL_Info.Size = New System.Drawing.Size(111, 20)
        Me.txtL_Info.TabIndex = 3
        '
        'Btn_Size
        '
        Me.Btn_Size.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Btn_Size.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Size.Location = New System.Drawing.Point(157, 3)
        Me.Btn_Size.Name = "Btn_Size"
        Me.Btn_Size.Size = New System.Drawing.Size(149, 27)
        Me.Btn_Size.TabIndex = 1
        Me.Btn_Size.Text = "Select Size"
        Me.Btn_Size.UseVisualStyleBackColor = True
        '
        'gbP_Info
        '
        Me.gbP_Info.Controls.Add(Me.tlp_PInfo)
        Me.gbP_Info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbP_Info.Location = New System.Drawing.Point(3, 3)
        Me.gbP_Info.Name = "gbP_Info"
        Me.gbP_Info.Size = New System.Drawing.Size(309, 172)
        Me.gbP_Info.TabIndex = 0
        Me.gbP_Info.TabStop = False
        Me.gbP_Info.Text = "Pipe Information"
        '
        'tlp_PInfo
        '
        Me.tlp_PInfo.ColumnCount = 2
        Me.tlp_PInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.29373!))
        Me.tlp_PInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 62.70627!))
        Me.tlp_PInfo.Controls.Add(Me.tlp_PType, 1, 0)
        Me.tlp_PInfo.Controls.Add(Me.lbl_WT, 1, 3)
        Me.tlp_PInfo.Controls.Add(Me.cb_L_Thickness, 1, 4)
        Me.tlp_PInfo.Controls.Add(Me.lblL_Thickness, 0, 4)
        Me.tlp_PInfo.Controls.Add(Me.cb_P_Sch, 1, 2)
        Me.tlp_PInfo.Controls.Add(Me.Label5, 0, 3)
        Me.tlp_PInfo.Controls.Add(Me.lblNB, 0, 1)
        Me.tlp_PInfo.Controls.Add(Me.cb_NB, 1, 1)
        Me.tlp_PInfo.Controls.Add(Me.lblP_Sch, 0, 2)
        Me.tlp_PInfo.Controls.Add(Me.lbP_Type, 0, 0)
        Me.tlp_PInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp_PInfo.Location = New System.Drawing.Point(3, 16)
        Me.tlp_PInfo.Name = "tlp_PInfo"
        Me.tlp_PInfo.RowCount = 5
        Me.tlp_PInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlp_PInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlp_PInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlp_PInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlp_PInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlp_PInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.tlp_PInfo.Size = New System.Drawing.Size(303, 153)
        Me.tlp_PInfo.TabIndex = 3
        '
        'tlp_PType
        '
        Me.tlp_PType.ColumnCount = 2
        Me.tlp_PType.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_PType.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_PType.Controls.Add(Me.Rb_P_Pipe, 1, 0)
        Me.tlp_PType.Controls.Add(Me.Rb_CS_Pipe, 0, 0)
        Me.tlp_PType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp_PType.Location = New System.Drawing.Point(115, 3)
        Me.tlp_PType.Name = "tlp_PType"
        Me.tlp_PType.RowCount = 1
        Me.tlp_PType.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_PType.Size = New System.Drawing.Size(185, 24)
        Me.tlp_PType.TabIndex = 4
        '
        'Rb_P_Pipe
        '
        Me.Rb_P_Pipe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rb_P_Pipe.AutoSize = True
        Me.Rb_P_Pipe.Location = New System.Drawing.Point(95, 3)
        Me.Rb_P_Pipe.Name = "Rb_P_Pipe"
        Me.Rb_P_Pipe.Size = New System.Drawing.Size(87, 18)
        Me.Rb_P_Pipe.TabIndex = 2
        Me.Rb_P_Pipe.TabStop = True
        Me.Rb_P_Pipe.Text = "Poly Pipe"
        Me.Rb_P_Pipe.UseVisualStyleBackColor = True
        '
        'Rb_CS_Pipe
        '
        Me.Rb_CS_Pipe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rb_CS_Pipe.AutoSize = True
        Me.Rb_CS_Pipe.Location = New System.Drawing.Point(3, 3)
        Me.Rb_CS_Pipe.Name = "Rb_CS_Pipe"
        Me.Rb_CS_Pipe.Size = New System.Drawing.Size(86, 18)
        Me.Rb_CS_Pipe.TabIndex = 2
        Me.Rb_CS_Pipe.TabStop = True
        Me.Rb_CS_Pipe.Text = "Carbon Steel"
        Me.Rb_CS_Pipe.UseVisualStyleBackColor = True
        '
        'lbl_WT
        '
        Me.lbl_WT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_WT.AutoSize = True
        Me.lbl_WT.Location = New System.Drawing.Point(115, 90)
        Me.lbl_WT.Name = "lbl_WT"
        Me.lbl_WT.Size = New System.Drawing.Size(0, 30)
        Me.lbl_WT.TabIndex = 0
        Me.lbl_WT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cb_L_Thickness
        '
        Me.cb_L_Thickness.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cb_L_Thickness.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_L_Thickness.FormattingEnabled = True
        Me.cb_L_Thickness.Location = New System.Drawing.Point(115, 123)
        Me.cb_L_Thickness.Name = "cb_L_Thickness"
        Me.cb_L_Thickness.Size = New System.Drawing.Size(185, 21)
        Me.cb_L_Thickness.TabIndex = 1
        '
        'lblL_Thickness
        '
        Me.lblL_Thickness.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblL_Thickness.AutoSize = True
        Me.lblL_Thickness.Location = New System.Drawing.Point(3, 130)
        Me.lblL_Thickness.Name = "lblL_Thickness"
        Me.lblL_Thickness.Size = New System.Drawing.Size(87, 13)
        Me.lblL_Thickness.TabIndex = 0
        Me.lblL_Thickness.Text = "Lining Thickness"
        Me.lblL_Thickness.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cb_P_Sch
        '
        Me.cb_P_Sch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cb_P_Sch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_P_Sch.FormattingEnabled = True
        Me.cb_P_Sch.Location = New System.Drawing.Point(115, 63)
        Me.cb_P_Sch.Name = "cb_P_Sch"
        Me.cb_P_Sch.Size = New System.Drawing.Size(185, 21)
        Me.cb_P_Sch.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Pipe Wall Thickness"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNB
        '
        Me.lblNB.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblNB.AutoSize = True
        Me.lblNB.Location = New System.Drawing.Point(3, 38)
        Me.lblNB.Name = "lblNB"
        Me.lblNB.Size = New System.Drawing.Size(94, 13)
        Me.lblNB.TabIndex = 0
        Me.lblNB.Text = "Pipe Nominal Bore"
        Me.lblNB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cb_NB
        '
        Me.cb_NB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cb_NB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_NB.FormattingEnabled = True
        Me.cb_NB.Location = New System.Drawing.Point(115, 33)
        Me.cb_NB.Name = "cb_NB"
        Me.cb_NB.Size = New System.Drawing.Size(185, 21)
        Me.cb_NB.TabIndex = 1
        '
        'lblP_Sch
        '
        Me.lblP_Sch.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblP_Sch.AutoSize = True
        Me.lblP_Sch.Location = New System.Drawing.Point(3, 68)
        Me.lblP_Sch.Name = "lblP_Sch"
        Me.lblP_Sch.Size = New System.Drawing.Size(76, 13)
        Me.lblP_Sch.TabIndex = 0
        Me.lblP_Sch.Text = "Pipe Schedule"
        Me.lblP_Sch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbP_Type
        '
        Me.lbP_Type.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbP_Type.AutoSize = True
        Me.lbP_Type.Location = New System.Drawing.Point(3, 8)
        Me.lbP_Type.Name = "lbP_Type"
        Me.lbP_Type.Size = New System.Drawing.Size(55, 13)
        Me.lbP_Type.TabIndex = 0
        Me.lbP_Type.Text = "Pipe Type"
        Me.lbP_Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_ADischarge
        '
        Me.lbl_ADischarge.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_ADischarge.AutoSize = True
        Me.lbl_ADischarge.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.lbl_ADischarge.ForeColor = System.Drawing.Color.Red
        Me.lbl_ADischarge.Location = New System.Drawing.Point(3, 90)
        Me.lbl_ADischarge.Name = "lbl_ADischarge"
        Me.lbl_ADischarge.Size = New System.Drawing.Size(397, 37)
        Me.lbl_ADischarge.TabIndex = 3
        Me.lbl_ADischarge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlp_Inputs
        '
        Me.tlp_Inputs.AutoSize = True
        Me.tlp_Inputs.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlp_Inputs.ColumnCount = 1
        Me.tlp_Inputs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlp_Inputs.Controls.Add(Me.gbP_Info, 0, 0)
        Me.tlp_Inputs.Controls.Add(Me.gbL_Info, 0, 1)
        Me.tlp_Inputs.Controls.Add(Me.tlp_Buttons, 0, 2)
        Me.tlp_Inputs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp_Inputs.Location = New System.Drawing.Point(3, 3)
        Me.tlp_Inputs.Name = "tlp_Inputs"
        Me.tlp_Inputs.RowCount = 3
        Me.tlp_Inputs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 69.31407!))
        Me.tlp_Inputs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.68592!))
        Me.tlp_Inputs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.tlp_Inputs.Size = New System.Drawing.Size(315, 295)
        Me.tlp_Inputs.TabIndex = 2
        '
        'tlp_Buttons
        '
        Me.tlp_Buttons.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlp_Buttons.ColumnCount = 2
        Me.tlp_Buttons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_Buttons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_Buttons.Controls.Add(Me.btb_Reset, 0, 0)
        Me.tlp_Buttons.Controls.Add(Me.Btn_Size, 1, 0)
        Me.tlp_Buttons.Location = New System.Drawing.Point(3, 259)
        Me.tlp_Buttons.Name = "tlp_Buttons"
        Me.tlp_Buttons.RowCount = 1
        Me.tlp_Buttons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_Buttons.Size = New System.Drawing.Size(309, 33)
        Me.tlp_Buttons.TabIndex = 5
        '
        'btb_Reset
        '
        Me.btb_Reset.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btb_Reset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btb_Reset.Location = New System.Drawing.Point(3, 3)
        Me.btb_Reset.Name = "btb_Reset"
        Me.btb_Reset.Size = New System.Drawing.Size(148, 27)
        Me.btb_Reset.TabIndex = 4
        Me.btb_Reset.Text = "Reset"
        Me.btb_Reset.UseVisualStyleBackColor = True
        '
        'tlp_Form1
        '
        Me.tlp_Form1.ColumnCount = 2
        Me.tlp_Form1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.10959!))
        Me.tlp_Form1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.89041!))
        Me.tlp_Form1.Controls.Add(Me.tlp_Output, 1, 0)
        Me.tlp_Form1.Controls.Add(Me.tlp_Inputs, 0, 0)
        Me.tlp_Form1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp_Form1.Location = New System.Drawing.Point(0, 0)
        Me.tlp_Form1.Name = "tlp_Form1"
        Me.tlp_Form1.RowCount = 1
        Me.tlp_Form1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_Form1.Size = New System.Drawing.Size(730, 301)
        Me.tlp_Form1.TabIndex = 4
        '
        'tlp_Output
        '
        Me.tlp_Output.ColumnCount = 1
        Me.tlp_Output.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_Output.Controls.Add(Me.tlp_Logos, 0, 0)
        Me.tlp_Output.Controls.Add(Me.Size_Grid, 0, 2)
        Me.tlp_Output.Controls.Add(Me.lbl_ADischarge, 0, 1)
        Me.tlp_Output.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp_Output.Location = New System.Drawing.Point(324, 3)
        Me.tlp_Output.Name = "tlp_Output"
        Me.tlp_Output.RowCount = 3
        Me.tlp_Output.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.94017!))
        Me.tlp_Output.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.05983!))
        Me.tlp_Output.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 167.0!))
        Me.tlp_Output.Size = New System.Drawing.Size(403, 295)
        Me.tlp_Output.TabIndex = 5
        '
        'tlp_Logos
        '
        Me.tlp_Logos.ColumnCount = 2
        Me.tlp_Logos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.87405!))
        Me.tlp_Logos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.12595!))
        Me.tlp_Logos.Controls.Add(Me.PictureBox1, 0, 0)
        Me.tlp_Logos.Controls.Add(Me.PictureBox2, 1, 0)
        Me.tlp_Logos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp_Logos.Location = New System.Drawing.Point(3, 3)
        Me.tlp_Logos.Name = "tlp_Logos"
        Me.tlp_Logos.RowCount = 1
        Me.tlp_Logos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp_Logos.Size = New System.Drawing.Size(397, 84)
        Me.tlp_Logos.TabIndex = 6
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel8.TabIndex = 5
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel9.TabIndex = 6
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel11.TabIndex = 6
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.bRAY
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(191, 78)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = My.Resources.Resources.slurry_tuff_logo
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(200, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(194, 78)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(730, 301)
        Me.Controls.Add(Me.tlp_Form1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.[Hide]
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SolbeFen"
        Me.TopMost = True
        CType(Me.Size_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbL_Info.ResumeLayout(False)
        Me.tlp_LInfo.ResumeLayout(False)
        Me.tlp_LInfo.PerformLayout()
        Me.tlp_LInfoType.ResumeLayout(False)
        Me.tlp_LInfoType.PerformLayout()
        Me.gbP_Info.ResumeLayout(False)
        Me.tlp_PInfo.ResumeLayout(False)
        Me.tlp_PInfo.PerformLayout()
        Me.tlp_PType.ResumeLayout(False)
        Me.tlp_PType.PerformLayout()
        Me.tlp_Inputs.ResumeLayout(False)
        Me.tlp_Buttons.ResumeLayout(False)
        Me.tlp_Form1.ResumeLayout(False)
        Me.tlp_Form1.PerformLayout()
        Me.tlp_Output.ResumeLayout(False)
        Me.tlp_Output.PerformLayout()
        Me.tlp_Logos.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents Size_Grid As DataGridView
    Friend WithEvents gbL_Info As GroupBox
    Friend WithEvents lblL_Units As Label
    Friend WithEvents txtL_Info As TextBox
    Friend WithEvents Rb_Velocity As RadioButton
    Friend WithEvents Rb_F_Rate As RadioButton
    Friend WithEvents Btn_Size As Button
    Friend WithEvents gbP_Info As GroupBox
    Friend WithEvents Rb_P_Pipe As RadioButton
    Friend WithEvents cb_L_Thickness As ComboBox
    Friend WithEvents Rb_CS_Pipe As RadioButton
    Friend WithEvents cb_P_Sch As ComboBox
    Friend WithEvents cb_NB As ComboBox
    Friend WithEvents lblL_Thickness As Label
    Friend WithEvents lbl_WT As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblP_Sch As Label
    Friend WithEvents lblNB As Label
    Friend WithEvents lbP_Type As Label
    Friend WithEvents tlp_Inputs As TableLayoutPanel
    Friend WithEvents lbl_ADischarge As Label
    Friend WithEvents btb_Reset As Button
    Friend WithEvents tlp_PInfo As TableLayoutPanel
    Friend WithEvents tlp_PType As TableLayoutPanel
    Friend WithEvents tlp_LInfoType As TableLayoutPanel
    Friend WithEvents tlp_LInfo As TableLayoutPanel
    Friend WithEvents tlp_Buttons As TableLayoutPanel
    Friend WithEvents DGV_Size As DataGridViewTextBoxColumn
    Friend WithEvents DGV_DPres As DataGridViewTextBoxColumn
    Friend WithEvents MaxAD As DataGridViewTextBoxColumn
    Friend WithEvents tlp_Form1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents tlp_Output As TableLayoutPanel
    Friend WithEvents TableLayoutPanel11 As TableLayoutPanel
    Friend WithEvents tlp_Logos As TableLayoutPanel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
End Class
