Partial Class 投げ下ろし
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.m3 = New System.Windows.Forms.TextBox()
        Me.m2 = New System.Windows.Forms.TextBox()
        Me.m1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.d2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.d3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.reset1 = New System.Windows.Forms.Button()
        Me.reset2 = New System.Windows.Forms.Button()
        Me.reset3 = New System.Windows.Forms.Button()
        Me.keisan3 = New System.Windows.Forms.Button()
        Me.keisan2 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.vf1 = New System.Windows.Forms.TextBox()
        Me.v1 = New System.Windows.Forms.TextBox()
        Me.y1 = New System.Windows.Forms.TextBox()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.vf2 = New System.Windows.Forms.TextBox()
        Me.v2 = New System.Windows.Forms.TextBox()
        Me.y2 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.t2 = New System.Windows.Forms.TextBox()
        Me.vf3 = New System.Windows.Forms.TextBox()
        Me.v3 = New System.Windows.Forms.TextBox()
        Me.y3 = New System.Windows.Forms.TextBox()
        Me.t3 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.v01 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.v02 = New System.Windows.Forms.TextBox()
        Me.v03 = New System.Windows.Forms.TextBox()
        Me.d1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.keisan1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.water = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.end1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.k11Radio = New System.Windows.Forms.RadioButton()
        Me.k3Radio = New System.Windows.Forms.RadioButton()
        Me.k2Radio = New System.Windows.Forms.RadioButton()
        Me.k1Radio = New System.Windows.Forms.RadioButton()
        Me.k0Radio = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.situmonrei = New System.Windows.Forms.Label()
        Me.kyuutairei = New System.Windows.Forms.Label()
        Me.kyuutai = New System.Windows.Forms.Label()
        Me.table1 = New System.Windows.Forms.TableLayoutPanel()
        Me.R1 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.dm1 = New System.Windows.Forms.Label()
        Me.dd1 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.dname1 = New System.Windows.Forms.Label()
        Me.dname3 = New System.Windows.Forms.Label()
        Me.dname4 = New System.Windows.Forms.Label()
        Me.dname5 = New System.Windows.Forms.Label()
        Me.dname6 = New System.Windows.Forms.Label()
        Me.dname7 = New System.Windows.Forms.Label()
        Me.dd2 = New System.Windows.Forms.Label()
        Me.dd3 = New System.Windows.Forms.Label()
        Me.dd4 = New System.Windows.Forms.Label()
        Me.dd5 = New System.Windows.Forms.Label()
        Me.dd6 = New System.Windows.Forms.Label()
        Me.dd7 = New System.Windows.Forms.Label()
        Me.dd8 = New System.Windows.Forms.Label()
        Me.dm2 = New System.Windows.Forms.Label()
        Me.dm3 = New System.Windows.Forms.Label()
        Me.dname9 = New System.Windows.Forms.Label()
        Me.dm5 = New System.Windows.Forms.Label()
        Me.dm4 = New System.Windows.Forms.Label()
        Me.dm6 = New System.Windows.Forms.Label()
        Me.dm7 = New System.Windows.Forms.Label()
        Me.dm8 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.L3 = New System.Windows.Forms.Label()
        Me.L5 = New System.Windows.Forms.Label()
        Me.L6 = New System.Windows.Forms.Label()
        Me.L7 = New System.Windows.Forms.Label()
        Me.R2 = New System.Windows.Forms.Label()
        Me.R3 = New System.Windows.Forms.Label()
        Me.R4 = New System.Windows.Forms.Label()
        Me.R5 = New System.Windows.Forms.Label()
        Me.R6 = New System.Windows.Forms.Label()
        Me.R7 = New System.Windows.Forms.Label()
        Me.R8 = New System.Windows.Forms.Label()
        Me.L4 = New System.Windows.Forms.Label()
        Me.L8 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.dname8 = New System.Windows.Forms.Label()
        Me.dname10 = New System.Windows.Forms.Label()
        Me.dm10 = New System.Windows.Forms.Label()
        Me.R10 = New System.Windows.Forms.Label()
        Me.L9 = New System.Windows.Forms.Label()
        Me.R9 = New System.Windows.Forms.Label()
        Me.dm9 = New System.Windows.Forms.Label()
        Me.dd9 = New System.Windows.Forms.Label()
        Me.L10 = New System.Windows.Forms.Label()
        Me.dname2 = New System.Windows.Forms.Label()
        Me.dd10 = New System.Windows.Forms.Label()
        Me.dm11 = New System.Windows.Forms.Label()
        Me.R11 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.dd11 = New System.Windows.Forms.Label()
        Me.dname11 = New System.Windows.Forms.Label()
        Me.L11 = New System.Windows.Forms.Label()
        Me.投げ上げへ = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.vt2 = New System.Windows.Forms.RadioButton()
        Me.vt1 = New System.Windows.Forms.RadioButton()
        Me.vtfig = New System.Windows.Forms.Label()
        Me.ytfig = New System.Windows.Forms.Label()
        Me.gHlabel = New System.Windows.Forms.Label()
        Me.gH = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.vtxt = New System.Windows.Forms.TextBox()
        Me.ttxt = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.htxt = New System.Windows.Forms.TextBox()
        Me.fallcalc = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.closegH = New System.Windows.Forms.Button()
        Me.Digit = New System.Windows.Forms.NumericUpDown()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.siyouhou = New System.Windows.Forms.Label()
        Me.picvt = New System.Windows.Forms.PictureBox()
        Me.picQ = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lname1 = New System.Windows.Forms.TextBox()
        Me.Rname1 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.table1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gH.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.Digit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picvt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.52713!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.87835!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.945937!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.87835!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.945937!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.87835!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.945937!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m3, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m2, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.d2, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.d3, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.reset1, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.reset2, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.reset3, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.keisan3, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.keisan2, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.vf1, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.v1, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.y1, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.t1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label37, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.vf2, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.v2, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.y2, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label26, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.t2, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.vf3, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.v3, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.y3, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.t3, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.v01, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label39, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.v02, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.v03, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.d1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.keisan1, 1, 7)
        Me.TableLayoutPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(150, 202)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(948, 566)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(626, 332)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(63, 39)
        Me.Label29.TabIndex = 43
        Me.Label29.Text = "m/s"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(870, 76)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 39)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "mg"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Window
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(626, 76)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 39)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "g"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'm3
        '
        Me.m3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.m3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m3.Location = New System.Drawing.Point(712, 76)
        Me.m3.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.m3.Name = "m3"
        Me.m3.Size = New System.Drawing.Size(149, 36)
        Me.m3.TabIndex = 20
        Me.m3.Text = "?"
        Me.m3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm2
        '
        Me.m2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m2.Location = New System.Drawing.Point(468, 76)
        Me.m2.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.m2.Name = "m2"
        Me.m2.Size = New System.Drawing.Size(149, 36)
        Me.m2.TabIndex = 18
        Me.m2.Text = "5.5"
        Me.m2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm1
        '
        Me.m1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.m1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m1.Location = New System.Drawing.Point(224, 76)
        Me.m1.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(149, 36)
        Me.m1.TabIndex = 16
        Me.m1.Text = "2.7"
        Me.m1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Window
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(870, 12)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 39)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "㎜"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Window
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(626, 12)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 39)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "cm"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'd2
        '
        Me.d2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.d2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.d2.Location = New System.Drawing.Point(468, 12)
        Me.d2.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(149, 36)
        Me.d2.TabIndex = 12
        Me.d2.Text = "1.1"
        Me.d2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Window
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 3)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 57)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "直径 d=2r"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Window
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 67)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(192, 57)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "質量 m"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'd3
        '
        Me.d3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.d3.Location = New System.Drawing.Point(712, 12)
        Me.d3.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.d3.Name = "d3"
        Me.d3.Size = New System.Drawing.Size(149, 36)
        Me.d3.TabIndex = 13
        Me.d3.Text = "2.0"
        Me.d3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Window
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(382, 76)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 39)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "g"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'reset1
        '
        Me.reset1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.reset1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.reset1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.reset1.Location = New System.Drawing.Point(219, 519)
        Me.reset1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.reset1.Name = "reset1"
        Me.reset1.Size = New System.Drawing.Size(142, 34)
        Me.reset1.TabIndex = 45
        Me.reset1.Text = "リセット"
        Me.reset1.UseVisualStyleBackColor = False
        '
        'reset2
        '
        Me.reset2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.reset2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.reset2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.reset2.Location = New System.Drawing.Point(463, 519)
        Me.reset2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.reset2.Name = "reset2"
        Me.reset2.Size = New System.Drawing.Size(142, 34)
        Me.reset2.TabIndex = 46
        Me.reset2.Text = "リセット"
        Me.reset2.UseVisualStyleBackColor = False
        '
        'reset3
        '
        Me.reset3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.reset3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.reset3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.reset3.Location = New System.Drawing.Point(707, 519)
        Me.reset3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.reset3.Name = "reset3"
        Me.reset3.Size = New System.Drawing.Size(142, 34)
        Me.reset3.TabIndex = 47
        Me.reset3.Text = "リセット"
        Me.reset3.UseVisualStyleBackColor = False
        '
        'keisan3
        '
        Me.keisan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.keisan3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.keisan3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.keisan3.Location = New System.Drawing.Point(707, 455)
        Me.keisan3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.keisan3.Name = "keisan3"
        Me.keisan3.Size = New System.Drawing.Size(142, 50)
        Me.keisan3.TabIndex = 9
        Me.keisan3.Text = "計算３"
        Me.keisan3.UseVisualStyleBackColor = False
        '
        'keisan2
        '
        Me.keisan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.keisan2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.keisan2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.keisan2.Location = New System.Drawing.Point(463, 455)
        Me.keisan2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.keisan2.Name = "keisan2"
        Me.keisan2.Size = New System.Drawing.Size(150, 50)
        Me.keisan2.TabIndex = 8
        Me.keisan2.Text = "計算２"
        Me.keisan2.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 387)
        Me.Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(192, 57)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "終端速度 vf"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 323)
        Me.Label9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(192, 57)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "落下速度 v"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 259)
        Me.Label10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(192, 57)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "落下距離 y"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Window
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 195)
        Me.Label11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(192, 57)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "落下時間 t "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Window
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 131)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 57)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "初速度 V0"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vf1
        '
        Me.vf1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vf1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vf1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.vf1.Location = New System.Drawing.Point(224, 396)
        Me.vf1.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.vf1.Name = "vf1"
        Me.vf1.Size = New System.Drawing.Size(149, 36)
        Me.vf1.TabIndex = 29
        Me.vf1.Text = "?"
        Me.vf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'v1
        '
        Me.v1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.v1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.v1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.v1.Location = New System.Drawing.Point(224, 332)
        Me.v1.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(149, 36)
        Me.v1.TabIndex = 23
        Me.v1.Text = "?"
        Me.v1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y1
        '
        Me.y1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.y1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.y1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.y1.Location = New System.Drawing.Point(224, 268)
        Me.y1.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(149, 36)
        Me.y1.TabIndex = 28
        Me.y1.Text = "?"
        Me.y1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't1
        '
        Me.t1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.t1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t1.Location = New System.Drawing.Point(224, 204)
        Me.t1.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(149, 36)
        Me.t1.TabIndex = 22
        Me.t1.Text = "1.0"
        Me.t1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(382, 396)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 39)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "m/s"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(382, 332)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 39)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "m/s"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(382, 268)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 39)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "m"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Window
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(382, 204)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 39)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "ｓ"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(382, 140)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(60, 39)
        Me.Label37.TabIndex = 49
        Me.Label37.Text = "m/s"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vf2
        '
        Me.vf2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vf2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.vf2.Location = New System.Drawing.Point(468, 396)
        Me.vf2.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.vf2.Name = "vf2"
        Me.vf2.Size = New System.Drawing.Size(149, 36)
        Me.vf2.TabIndex = 17
        Me.vf2.Text = "?"
        Me.vf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vf2.UseWaitCursor = True
        '
        'v2
        '
        Me.v2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.v2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.v2.Location = New System.Drawing.Point(468, 332)
        Me.v2.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(149, 36)
        Me.v2.TabIndex = 25
        Me.v2.Text = "?"
        Me.v2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.v2.UseWaitCursor = True
        '
        'y2
        '
        Me.y2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.y2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.y2.Location = New System.Drawing.Point(468, 268)
        Me.y2.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.y2.Name = "y2"
        Me.y2.Size = New System.Drawing.Size(149, 36)
        Me.y2.TabIndex = 11
        Me.y2.Text = "?"
        Me.y2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(626, 396)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 39)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "m/s"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(626, 268)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 39)
        Me.Label23.TabIndex = 37
        Me.Label23.Text = "m"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Window
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(626, 204)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 39)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "ｓ"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        't2
        '
        Me.t2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t2.Location = New System.Drawing.Point(468, 204)
        Me.t2.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(149, 36)
        Me.t2.TabIndex = 24
        Me.t2.Text = "1.0"
        Me.t2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vf3
        '
        Me.vf3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vf3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.vf3.Location = New System.Drawing.Point(712, 396)
        Me.vf3.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.vf3.Name = "vf3"
        Me.vf3.Size = New System.Drawing.Size(149, 36)
        Me.vf3.TabIndex = 19
        Me.vf3.Text = "?"
        Me.vf3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'v3
        '
        Me.v3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.v3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.v3.Location = New System.Drawing.Point(712, 332)
        Me.v3.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(149, 36)
        Me.v3.TabIndex = 21
        Me.v3.Text = "?"
        Me.v3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y3
        '
        Me.y3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.y3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.y3.Location = New System.Drawing.Point(712, 268)
        Me.y3.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.y3.Name = "y3"
        Me.y3.Size = New System.Drawing.Size(149, 36)
        Me.y3.TabIndex = 27
        Me.y3.Text = "?"
        Me.y3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't3
        '
        Me.t3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t3.Location = New System.Drawing.Point(712, 204)
        Me.t3.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(149, 36)
        Me.t3.TabIndex = 26
        Me.t3.Text = "1.0"
        Me.t3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(870, 396)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(58, 39)
        Me.Label30.TabIndex = 44
        Me.Label30.Text = "m/s"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(870, 332)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 39)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "m/s"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(870, 268)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 39)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "m"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Window
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(870, 204)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 39)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "ｓ"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v01
        '
        Me.v01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.v01.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.v01.Location = New System.Drawing.Point(224, 140)
        Me.v01.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.v01.Name = "v01"
        Me.v01.Size = New System.Drawing.Size(149, 36)
        Me.v01.TabIndex = 50
        Me.v01.Text = "0"
        Me.v01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(870, 140)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(58, 39)
        Me.Label38.TabIndex = 51
        Me.Label38.Text = "m/s"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(626, 140)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 39)
        Me.Label39.TabIndex = 52
        Me.Label39.Text = "m/s"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v02
        '
        Me.v02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.v02.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.v02.Location = New System.Drawing.Point(468, 140)
        Me.v02.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.v02.Name = "v02"
        Me.v02.Size = New System.Drawing.Size(149, 36)
        Me.v02.TabIndex = 53
        Me.v02.Text = "0"
        Me.v02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'v03
        '
        Me.v03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.v03.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.v03.Location = New System.Drawing.Point(712, 140)
        Me.v03.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.v03.Name = "v03"
        Me.v03.Size = New System.Drawing.Size(149, 36)
        Me.v03.TabIndex = 54
        Me.v03.Text = "0"
        Me.v03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'd1
        '
        Me.d1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.d1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.d1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.d1.Location = New System.Drawing.Point(224, 12)
        Me.d1.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(155, 36)
        Me.d1.TabIndex = 10
        Me.d1.Text = "4.0"
        Me.d1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Window
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(382, 12)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0, 9, 0, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 39)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "cm"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'keisan1
        '
        Me.keisan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.keisan1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.keisan1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.keisan1.Location = New System.Drawing.Point(219, 455)
        Me.keisan1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.keisan1.Name = "keisan1"
        Me.keisan1.Size = New System.Drawing.Size(142, 50)
        Me.keisan1.TabIndex = 7
        Me.keisan1.Text = "計算１"
        Me.keisan1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.3092!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.8317!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.44031!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Rname1, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Lname1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.water, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(150, 150)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(948, 51)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'water
        '
        Me.water.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.water.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.water.Location = New System.Drawing.Point(706, 3)
        Me.water.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.water.Name = "water"
        Me.water.Size = New System.Drawing.Size(234, 42)
        Me.water.TabIndex = 8
        Me.water.Text = "水滴（雨滴）"
        Me.water.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 3)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(193, 42)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "球体名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'end1
        '
        Me.end1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.end1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.end1.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.end1.Location = New System.Drawing.Point(1290, 8)
        Me.end1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.end1.Name = "end1"
        Me.end1.Size = New System.Drawing.Size(108, 60)
        Me.end1.TabIndex = 10
        Me.end1.Text = "End"
        Me.end1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.k11Radio)
        Me.GroupBox1.Controls.Add(Me.k3Radio)
        Me.GroupBox1.Controls.Add(Me.k2Radio)
        Me.GroupBox1.Controls.Add(Me.k1Radio)
        Me.GroupBox1.Controls.Add(Me.k0Radio)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(1362, 519)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(290, 222)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "抵抗係数を0にしてみる"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(17, 170)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(236, 40)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "水滴は直径0.287mm以上で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "慣性抵抗が主となる"
        '
        'k11Radio
        '
        Me.k11Radio.AutoSize = True
        Me.k11Radio.Location = New System.Drawing.Point(10, 82)
        Me.k11Radio.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.k11Radio.Name = "k11Radio"
        Me.k11Radio.Size = New System.Drawing.Size(244, 27)
        Me.k11Radio.TabIndex = 5
        Me.k11Radio.Text = "k1=0（粘性抵抗無視）"
        Me.k11Radio.UseVisualStyleBackColor = True
        '
        'k3Radio
        '
        Me.k3Radio.AutoSize = True
        Me.k3Radio.Location = New System.Drawing.Point(8, 136)
        Me.k3Radio.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.k3Radio.Name = "k3Radio"
        Me.k3Radio.Size = New System.Drawing.Size(209, 27)
        Me.k3Radio.TabIndex = 4
        Me.k3Radio.Text = "Σk=0（真空落下）"
        Me.k3Radio.UseVisualStyleBackColor = True
        '
        'k2Radio
        '
        Me.k2Radio.AutoSize = True
        Me.k2Radio.Location = New System.Drawing.Point(10, 108)
        Me.k2Radio.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.k2Radio.Name = "k2Radio"
        Me.k2Radio.Size = New System.Drawing.Size(244, 27)
        Me.k2Radio.TabIndex = 3
        Me.k2Radio.Text = "k2=0（慣性抵抗無視）"
        Me.k2Radio.UseVisualStyleBackColor = True
        '
        'k1Radio
        '
        Me.k1Radio.AutoSize = True
        Me.k1Radio.Location = New System.Drawing.Point(65, -148)
        Me.k1Radio.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.k1Radio.Name = "k1Radio"
        Me.k1Radio.Size = New System.Drawing.Size(244, 27)
        Me.k1Radio.TabIndex = 2
        Me.k1Radio.Text = "k1=0（粘性抵抗無視）"
        Me.k1Radio.UseVisualStyleBackColor = True
        '
        'k0Radio
        '
        Me.k0Radio.AutoSize = True
        Me.k0Radio.Location = New System.Drawing.Point(8, 51)
        Me.k0Radio.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.k0Radio.Name = "k0Radio"
        Me.k0Radio.Size = New System.Drawing.Size(198, 27)
        Me.k0Radio.TabIndex = 1
        Me.k0Radio.Text = "k0=0（浮力無視）"
        Me.k0Radio.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(8, 26)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(247, 27)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "0にしない（全抵抗あり）"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'situmonrei
        '
        Me.situmonrei.BackColor = System.Drawing.Color.PeachPuff
        Me.situmonrei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.situmonrei.Cursor = System.Windows.Forms.Cursors.Hand
        Me.situmonrei.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.situmonrei.Location = New System.Drawing.Point(195, 100)
        Me.situmonrei.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.situmonrei.Name = "situmonrei"
        Me.situmonrei.Size = New System.Drawing.Size(102, 36)
        Me.situmonrei.TabIndex = 14
        Me.situmonrei.Text = "質問例"
        Me.situmonrei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kyuutairei
        '
        Me.kyuutairei.BackColor = System.Drawing.Color.PeachPuff
        Me.kyuutairei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kyuutairei.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kyuutairei.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kyuutairei.Location = New System.Drawing.Point(880, 95)
        Me.kyuutairei.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.kyuutairei.Name = "kyuutairei"
        Me.kyuutairei.Size = New System.Drawing.Size(210, 32)
        Me.kyuutairei.TabIndex = 17
        Me.kyuutairei.Text = "球体例データ表示"
        '
        'kyuutai
        '
        Me.kyuutai.BackColor = System.Drawing.Color.White
        Me.kyuutai.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kyuutai.ForeColor = System.Drawing.Color.Red
        Me.kyuutai.Location = New System.Drawing.Point(1143, 143)
        Me.kyuutai.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.kyuutai.Name = "kyuutai"
        Me.kyuutai.Size = New System.Drawing.Size(507, 46)
        Me.kyuutai.TabIndex = 18
        Me.kyuutai.Text = " 左表に挿入する場合は右端のL or Rをクリック " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ーー下の表を閉じるときはここをクイックーー"
        Me.kyuutai.Visible = False
        '
        'table1
        '
        Me.table1.BackColor = System.Drawing.Color.White
        Me.table1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.table1.ColumnCount = 5
        Me.table1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.0!))
        Me.table1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.table1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.table1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.45783!))
        Me.table1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.84337!))
        Me.table1.Controls.Add(Me.R1, 4, 1)
        Me.table1.Controls.Add(Me.L1, 3, 1)
        Me.table1.Controls.Add(Me.dm1, 2, 1)
        Me.table1.Controls.Add(Me.dd1, 1, 1)
        Me.table1.Controls.Add(Me.Label31, 0, 0)
        Me.table1.Controls.Add(Me.Label33, 2, 0)
        Me.table1.Controls.Add(Me.Label34, 3, 0)
        Me.table1.Controls.Add(Me.dname1, 0, 1)
        Me.table1.Controls.Add(Me.dname3, 0, 3)
        Me.table1.Controls.Add(Me.dname4, 0, 4)
        Me.table1.Controls.Add(Me.dname5, 0, 5)
        Me.table1.Controls.Add(Me.dname6, 0, 6)
        Me.table1.Controls.Add(Me.dname7, 0, 7)
        Me.table1.Controls.Add(Me.dd2, 1, 2)
        Me.table1.Controls.Add(Me.dd3, 1, 3)
        Me.table1.Controls.Add(Me.dd4, 1, 4)
        Me.table1.Controls.Add(Me.dd5, 1, 5)
        Me.table1.Controls.Add(Me.dd6, 1, 6)
        Me.table1.Controls.Add(Me.dd7, 1, 7)
        Me.table1.Controls.Add(Me.dd8, 1, 8)
        Me.table1.Controls.Add(Me.dm2, 2, 2)
        Me.table1.Controls.Add(Me.dm3, 2, 3)
        Me.table1.Controls.Add(Me.dname9, 0, 9)
        Me.table1.Controls.Add(Me.dm5, 2, 5)
        Me.table1.Controls.Add(Me.dm4, 2, 4)
        Me.table1.Controls.Add(Me.dm6, 2, 6)
        Me.table1.Controls.Add(Me.dm7, 2, 7)
        Me.table1.Controls.Add(Me.dm8, 2, 8)
        Me.table1.Controls.Add(Me.L2, 3, 2)
        Me.table1.Controls.Add(Me.L3, 3, 3)
        Me.table1.Controls.Add(Me.L5, 3, 5)
        Me.table1.Controls.Add(Me.L6, 3, 6)
        Me.table1.Controls.Add(Me.L7, 3, 7)
        Me.table1.Controls.Add(Me.R2, 4, 2)
        Me.table1.Controls.Add(Me.R3, 4, 3)
        Me.table1.Controls.Add(Me.R4, 4, 4)
        Me.table1.Controls.Add(Me.R5, 4, 5)
        Me.table1.Controls.Add(Me.R6, 4, 6)
        Me.table1.Controls.Add(Me.R7, 4, 7)
        Me.table1.Controls.Add(Me.R8, 4, 8)
        Me.table1.Controls.Add(Me.L4, 3, 4)
        Me.table1.Controls.Add(Me.L8, 3, 8)
        Me.table1.Controls.Add(Me.Label35, 4, 0)
        Me.table1.Controls.Add(Me.dname8, 0, 8)
        Me.table1.Controls.Add(Me.dname10, 0, 10)
        Me.table1.Controls.Add(Me.dm10, 2, 10)
        Me.table1.Controls.Add(Me.R10, 4, 10)
        Me.table1.Controls.Add(Me.L9, 3, 9)
        Me.table1.Controls.Add(Me.R9, 4, 9)
        Me.table1.Controls.Add(Me.dm9, 2, 9)
        Me.table1.Controls.Add(Me.dd9, 1, 9)
        Me.table1.Controls.Add(Me.L10, 3, 10)
        Me.table1.Controls.Add(Me.dname2, 0, 2)
        Me.table1.Controls.Add(Me.dd10, 1, 10)
        Me.table1.Controls.Add(Me.dm11, 2, 11)
        Me.table1.Controls.Add(Me.R11, 4, 11)
        Me.table1.Controls.Add(Me.Label32, 1, 0)
        Me.table1.Controls.Add(Me.dd11, 1, 11)
        Me.table1.Controls.Add(Me.dname11, 0, 11)
        Me.table1.Controls.Add(Me.L11, 3, 11)
        Me.table1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.table1.Location = New System.Drawing.Point(1137, 193)
        Me.table1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.table1.Name = "table1"
        Me.table1.RowCount = 12
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.0!))
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.table1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.table1.Size = New System.Drawing.Size(442, 369)
        Me.table1.TabIndex = 21
        Me.table1.Visible = False
        '
        'R1
        '
        Me.R1.BackColor = System.Drawing.Color.Bisque
        Me.R1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.R1.Location = New System.Drawing.Point(398, 44)
        Me.R1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.R1.Name = "R1"
        Me.R1.Size = New System.Drawing.Size(35, 26)
        Me.R1.TabIndex = 9
        Me.R1.Text = "R1"
        Me.R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1
        '
        Me.L1.BackColor = System.Drawing.Color.Bisque
        Me.L1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L1.Location = New System.Drawing.Point(335, 44)
        Me.L1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(32, 26)
        Me.L1.TabIndex = 8
        Me.L1.Text = "L1"
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dm1
        '
        Me.dm1.Location = New System.Drawing.Point(248, 44)
        Me.dm1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dm1.Name = "dm1"
        Me.dm1.Size = New System.Drawing.Size(61, 26)
        Me.dm1.TabIndex = 7
        Me.dm1.Text = "2.7"
        Me.dm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd1
        '
        Me.dd1.Location = New System.Drawing.Point(161, 44)
        Me.dd1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dd1.Name = "dd1"
        Me.dd1.Size = New System.Drawing.Size(61, 26)
        Me.dd1.TabIndex = 6
        Me.dd1.Text = "4.0"
        Me.dd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 1)
        Me.Label31.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(144, 42)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "球体名"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(248, 1)
        Me.Label33.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(76, 42)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "質量 g"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Bisque
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(335, 1)
        Me.Label34.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(32, 39)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "左側挿入"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dname1
        '
        Me.dname1.Location = New System.Drawing.Point(6, 44)
        Me.dname1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dname1.Name = "dname1"
        Me.dname1.Size = New System.Drawing.Size(144, 28)
        Me.dname1.TabIndex = 5
        Me.dname1.Text = "ピンポン球-new"
        Me.dname1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dname3
        '
        Me.dname3.Location = New System.Drawing.Point(6, 102)
        Me.dname3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dname3.Name = "dname3"
        Me.dname3.Size = New System.Drawing.Size(144, 28)
        Me.dname3.TabIndex = 11
        Me.dname3.Text = "ビー玉"
        Me.dname3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dname4
        '
        Me.dname4.Location = New System.Drawing.Point(6, 131)
        Me.dname4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dname4.Name = "dname4"
        Me.dname4.Size = New System.Drawing.Size(144, 28)
        Me.dname4.TabIndex = 12
        Me.dname4.Text = "野球ボール"
        Me.dname4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dname5
        '
        Me.dname5.Location = New System.Drawing.Point(6, 160)
        Me.dname5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dname5.Name = "dname5"
        Me.dname5.Size = New System.Drawing.Size(144, 28)
        Me.dname5.TabIndex = 13
        Me.dname5.Text = "テニスボール"
        Me.dname5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dname6
        '
        Me.dname6.Location = New System.Drawing.Point(6, 189)
        Me.dname6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dname6.Name = "dname6"
        Me.dname6.Size = New System.Drawing.Size(144, 28)
        Me.dname6.TabIndex = 14
        Me.dname6.Text = "バスケットボール"
        Me.dname6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dname7
        '
        Me.dname7.Location = New System.Drawing.Point(6, 218)
        Me.dname7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dname7.Name = "dname7"
        Me.dname7.Size = New System.Drawing.Size(144, 26)
        Me.dname7.TabIndex = 15
        Me.dname7.Text = "バレーボール"
        Me.dname7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd2
        '
        Me.dd2.Location = New System.Drawing.Point(161, 73)
        Me.dd2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dd2.Name = "dd2"
        Me.dd2.Size = New System.Drawing.Size(61, 26)
        Me.dd2.TabIndex = 18
        Me.dd2.Text = "3.8"
        Me.dd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd3
        '
        Me.dd3.Location = New System.Drawing.Point(161, 102)
        Me.dd3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dd3.Name = "dd3"
        Me.dd3.Size = New System.Drawing.Size(61, 26)
        Me.dd3.TabIndex = 19
        Me.dd3.Text = "1.7"
        Me.dd3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd4
        '
        Me.dd4.Location = New System.Drawing.Point(161, 131)
        Me.dd4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dd4.Name = "dd4"
        Me.dd4.Size = New System.Drawing.Size(61, 26)
        Me.dd4.TabIndex = 20
        Me.dd4.Text = "7.4"
        Me.dd4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd5
        '
        Me.dd5.Location = New System.Drawing.Point(161, 160)
        Me.dd5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dd5.Name = "dd5"
        Me.dd5.Size = New System.Drawing.Size(61, 26)
        Me.dd5.TabIndex = 21
        Me.dd5.Text = "6.7"
        Me.dd5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd6
        '
        Me.dd6.Location = New System.Drawing.Point(161, 189)
        Me.dd6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dd6.Name = "dd6"
        Me.dd6.Size = New System.Drawing.Size(61, 26)
        Me.dd6.TabIndex = 22
        Me.dd6.Text = "24.5"
        Me.dd6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd7
        '
        Me.dd7.Location = New System.Drawing.Point(161, 218)
        Me.dd7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dd7.Name = "dd7"
        Me.dd7.Size = New System.Drawing.Size(61, 26)
        Me.dd7.TabIndex = 23
        Me.dd7.Text = "21.0"
        Me.dd7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd8
        '
        Me.dd8.Location = New System.Drawing.Point(161, 247)
        Me.dd8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dd8.Name = "dd8"
        Me.dd8.Size = New System.Drawing.Size(61, 26)
        Me.dd8.TabIndex = 24
        Me.dd8.Text = "4.3"
        Me.dd8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dm2
        '
        Me.dm2.Location = New System.Drawing.Point(248, 73)
        Me.dm2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dm2.Name = "dm2"
        Me.dm2.Size = New System.Drawing.Size(61, 26)
        Me.dm2.TabIndex = 26
        Me.dm2.Text = "2.5"
        Me.dm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dm3
        '
        Me.dm3.Location = New System.Drawing.Point(248, 102)
        Me.dm3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dm3.Name = "dm3"
        Me.dm3.Size = New System.Drawing.Size(61, 26)
        Me.dm3.TabIndex = 27
        Me.dm3.Text = "6.54"
        Me.dm3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dname9
        '
        Me.dname9.Location = New System.Drawing.Point(6, 276)
        Me.dname9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dname9.Name = "dname9"
        Me.dname9.Size = New System.Drawing.Size(144, 26)
        Me.dname9.TabIndex = 17
        Me.dname9.Text = "ボーリング球"
        Me.dname9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dm5
        '
        Me.dm5.Location = New System.Drawing.Point(248, 160)
        Me.dm5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dm5.Name = "dm5"
        Me.dm5.Size = New System.Drawing.Size(61, 26)
        Me.dm5.TabIndex = 28
        Me.dm5.Text = "58"
        Me.dm5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dm4
        '
        Me.dm4.Location = New System.Drawing.Point(248, 131)
        Me.dm4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dm4.Name = "dm4"
        Me.dm4.Size = New System.Drawing.Size(61, 26)
        Me.dm4.TabIndex = 28
        Me.dm4.Text = "145"
        Me.dm4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dm6
        '
        Me.dm6.Location = New System.Drawing.Point(248, 189)
        Me.dm6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dm6.Name = "dm6"
        Me.dm6.Size = New System.Drawing.Size(61, 26)
        Me.dm6.TabIndex = 28
        Me.dm6.Text = "600"
        Me.dm6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dm7
        '
        Me.dm7.Location = New System.Drawing.Point(248, 218)
        Me.dm7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dm7.Name = "dm7"
        Me.dm7.Size = New System.Drawing.Size(61, 26)
        Me.dm7.TabIndex = 28
        Me.dm7.Text = "270"
        Me.dm7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dm8
        '
        Me.dm8.Location = New System.Drawing.Point(248, 247)
        Me.dm8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dm8.Name = "dm8"
        Me.dm8.Size = New System.Drawing.Size(61, 26)
        Me.dm8.TabIndex = 28
        Me.dm8.Text = "46"
        Me.dm8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2
        '
        Me.L2.BackColor = System.Drawing.Color.Bisque
        Me.L2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L2.Location = New System.Drawing.Point(335, 73)
        Me.L2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(32, 26)
        Me.L2.TabIndex = 8
        Me.L2.Text = "L2"
        Me.L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.Bisque
        Me.L3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L3.Location = New System.Drawing.Point(335, 102)
        Me.L3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(32, 26)
        Me.L3.TabIndex = 8
        Me.L3.Text = "L3"
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L5
        '
        Me.L5.BackColor = System.Drawing.Color.Bisque
        Me.L5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L5.Location = New System.Drawing.Point(335, 160)
        Me.L5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(32, 26)
        Me.L5.TabIndex = 8
        Me.L5.Text = "L5"
        Me.L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L6
        '
        Me.L6.BackColor = System.Drawing.Color.Bisque
        Me.L6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L6.Location = New System.Drawing.Point(335, 189)
        Me.L6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(32, 26)
        Me.L6.TabIndex = 8
        Me.L6.Text = "L6"
        Me.L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L7
        '
        Me.L7.BackColor = System.Drawing.Color.Bisque
        Me.L7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L7.Location = New System.Drawing.Point(335, 218)
        Me.L7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L7.Name = "L7"
        Me.L7.Size = New System.Drawing.Size(32, 26)
        Me.L7.TabIndex = 8
        Me.L7.Text = "L7"
        Me.L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R2
        '
        Me.R2.BackColor = System.Drawing.Color.Bisque
        Me.R2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.R2.Location = New System.Drawing.Point(398, 73)
        Me.R2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(35, 26)
        Me.R2.TabIndex = 9
        Me.R2.Text = "R2"
        Me.R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R3
        '
        Me.R3.BackColor = System.Drawing.Color.Bisque
        Me.R3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.R3.Location = New System.Drawing.Point(398, 102)
        Me.R3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.R3.Name = "R3"
        Me.R3.Size = New System.Drawing.Size(35, 26)
        Me.R3.TabIndex = 9
        Me.R3.Text = "R3"
        Me.R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R4
        '
        Me.R4.BackColor = System.Drawing.Color.Bisque
        Me.R4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.R4.Location = New System.Drawing.Point(398, 131)
        Me.R4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.R4.Name = "R4"
        Me.R4.Size = New System.Drawing.Size(35, 26)
        Me.R4.TabIndex = 9
        Me.R4.Text = "R4"
        Me.R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R5
        '
        Me.R5.BackColor = System.Drawing.Color.Bisque
        Me.R5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.R5.Location = New System.Drawing.Point(398, 160)
        Me.R5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.R5.Name = "R5"
        Me.R5.Size = New System.Drawing.Size(35, 26)
        Me.R5.TabIndex = 9
        Me.R5.Text = "R5"
        Me.R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R6
        '
        Me.R6.BackColor = System.Drawing.Color.Bisque
        Me.R6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.R6.Location = New System.Drawing.Point(398, 189)
        Me.R6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.R6.Name = "R6"
        Me.R6.Size = New System.Drawing.Size(35, 26)
        Me.R6.TabIndex = 9
        Me.R6.Text = "R6"
        Me.R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R7
        '
        Me.R7.BackColor = System.Drawing.Color.Bisque
        Me.R7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.R7.Location = New System.Drawing.Point(398, 218)
        Me.R7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.R7.Name = "R7"
        Me.R7.Size = New System.Drawing.Size(35, 26)
        Me.R7.TabIndex = 9
        Me.R7.Text = "R7"
        Me.R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R8
        '
        Me.R8.BackColor = System.Drawing.Color.Bisque
        Me.R8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.R8.Location = New System.Drawing.Point(398, 247)
        Me.R8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.R8.Name = "R8"
        Me.R8.Size = New System.Drawing.Size(35, 26)
        Me.R8.TabIndex = 9
        Me.R8.Text = "R8"
        Me.R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L4
        '
        Me.L4.BackColor = System.Drawing.Color.Bisque
        Me.L4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L4.Location = New System.Drawing.Point(335, 131)
        Me.L4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(32, 26)
        Me.L4.TabIndex = 8
        Me.L4.Text = "L4"
        Me.L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L8
        '
        Me.L8.BackColor = System.Drawing.Color.Bisque
        Me.L8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L8.Location = New System.Drawing.Point(335, 247)
        Me.L8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L8.Name = "L8"
        Me.L8.Size = New System.Drawing.Size(32, 26)
        Me.L8.TabIndex = 8
        Me.L8.Text = "L8"
        Me.L8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Bisque
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(398, 1)
        Me.Label35.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(35, 39)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "中央挿入"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dname8
        '
        Me.dname8.Location = New System.Drawing.Point(6, 247)
        Me.dname8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dname8.Name = "dname8"
        Me.dname8.Size = New System.Drawing.Size(144, 26)
        Me.dname8.TabIndex = 16
        Me.dname8.Text = "ゴルフボール"
        Me.dname8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dname10
        '
        Me.dname10.Location = New System.Drawing.Point(6, 305)
        Me.dname10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dname10.Name = "dname10"
        Me.dname10.Size = New System.Drawing.Size(144, 26)
        Me.dname10.TabIndex = 29
        Me.dname10.Text = "パチンコ球"
        Me.dname10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dm10
        '
        Me.dm10.Location = New System.Drawing.Point(248, 305)
        Me.dm10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dm10.Name = "dm10"
        Me.dm10.Size = New System.Drawing.Size(61, 26)
        Me.dm10.TabIndex = 31
        Me.dm10.Text = "1.1"
        Me.dm10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R10
        '
        Me.R10.BackColor = System.Drawing.Color.Bisque
        Me.R10.Location = New System.Drawing.Point(398, 305)
        Me.R10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.R10.Name = "R10"
        Me.R10.Size = New System.Drawing.Size(35, 26)
        Me.R10.TabIndex = 33
        Me.R10.Text = "R10"
        Me.R10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L9
        '
        Me.L9.BackColor = System.Drawing.Color.Bisque
        Me.L9.Location = New System.Drawing.Point(335, 276)
        Me.L9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L9.Name = "L9"
        Me.L9.Size = New System.Drawing.Size(32, 26)
        Me.L9.TabIndex = 8
        Me.L9.Text = "L9"
        Me.L9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R9
        '
        Me.R9.BackColor = System.Drawing.Color.Bisque
        Me.R9.Location = New System.Drawing.Point(398, 276)
        Me.R9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.R9.Name = "R9"
        Me.R9.Size = New System.Drawing.Size(35, 26)
        Me.R9.TabIndex = 9
        Me.R9.Text = "R9"
        Me.R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dm9
        '
        Me.dm9.Location = New System.Drawing.Point(248, 276)
        Me.dm9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dm9.Name = "dm9"
        Me.dm9.Size = New System.Drawing.Size(61, 26)
        Me.dm9.TabIndex = 28
        Me.dm9.Text = "2721"
        Me.dm9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd9
        '
        Me.dd9.Location = New System.Drawing.Point(161, 276)
        Me.dd9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dd9.Name = "dd9"
        Me.dd9.Size = New System.Drawing.Size(61, 26)
        Me.dd9.TabIndex = 25
        Me.dd9.Text = "21.8"
        Me.dd9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L10
        '
        Me.L10.BackColor = System.Drawing.Color.Bisque
        Me.L10.Location = New System.Drawing.Point(335, 305)
        Me.L10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(32, 26)
        Me.L10.TabIndex = 33
        Me.L10.Text = "L10"
        Me.L10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dname2
        '
        Me.dname2.Location = New System.Drawing.Point(6, 73)
        Me.dname2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dname2.Name = "dname2"
        Me.dname2.Size = New System.Drawing.Size(144, 28)
        Me.dname2.TabIndex = 35
        Me.dname2.Text = "ピンポン球-old"
        Me.dname2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd10
        '
        Me.dd10.Location = New System.Drawing.Point(161, 305)
        Me.dd10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dd10.Name = "dd10"
        Me.dd10.Size = New System.Drawing.Size(61, 26)
        Me.dd10.TabIndex = 30
        Me.dd10.Text = "5.5"
        Me.dd10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dm11
        '
        Me.dm11.Location = New System.Drawing.Point(248, 334)
        Me.dm11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dm11.Name = "dm11"
        Me.dm11.Size = New System.Drawing.Size(61, 27)
        Me.dm11.TabIndex = 38
        Me.dm11.Text = "20"
        Me.dm11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R11
        '
        Me.R11.BackColor = System.Drawing.Color.Bisque
        Me.R11.Location = New System.Drawing.Point(398, 334)
        Me.R11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.R11.Name = "R11"
        Me.R11.Size = New System.Drawing.Size(22, 19)
        Me.R11.TabIndex = 39
        Me.R11.Text = "R11"
        Me.R11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(161, 1)
        Me.Label32.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 42)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "直径 cm"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd11
        '
        Me.dd11.Location = New System.Drawing.Point(161, 334)
        Me.dd11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dd11.Name = "dd11"
        Me.dd11.Size = New System.Drawing.Size(61, 27)
        Me.dd11.TabIndex = 37
        Me.dd11.Text = "3.5"
        Me.dd11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dname11
        '
        Me.dname11.Location = New System.Drawing.Point(6, 334)
        Me.dname11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dname11.Name = "dname11"
        Me.dname11.Size = New System.Drawing.Size(144, 27)
        Me.dname11.TabIndex = 34
        Me.dname11.Text = "スーパーボール"
        Me.dname11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L11
        '
        Me.L11.BackColor = System.Drawing.Color.Bisque
        Me.L11.Location = New System.Drawing.Point(335, 334)
        Me.L11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(32, 27)
        Me.L11.TabIndex = 36
        Me.L11.Text = "L11"
        Me.L11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '投げ上げへ
        '
        Me.投げ上げへ.BackColor = System.Drawing.Color.Pink
        Me.投げ上げへ.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.投げ上げへ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.投げ上げへ.Location = New System.Drawing.Point(315, 8)
        Me.投げ上げへ.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.投げ上げへ.Name = "投げ上げへ"
        Me.投げ上げへ.Size = New System.Drawing.Size(160, 44)
        Me.投げ上げへ.TabIndex = 22
        Me.投げ上げへ.Text = "投げ上げへ"
        Me.投げ上げへ.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(579, 16)
        Me.Label40.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(593, 36)
        Me.Label40.TabIndex = 24
        Me.Label40.Text = "空気中での球体の落下距離と落下速度"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.vt2)
        Me.GroupBox2.Controls.Add(Me.vt1)
        Me.GroupBox2.Location = New System.Drawing.Point(388, 82)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(123, 60)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        '
        'vt2
        '
        Me.vt2.AutoSize = True
        Me.vt2.Location = New System.Drawing.Point(10, 36)
        Me.vt2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.vt2.Name = "vt2"
        Me.vt2.Size = New System.Drawing.Size(84, 22)
        Me.vt2.TabIndex = 1
        Me.vt2.Text = "vt-2↓"
        Me.vt2.UseVisualStyleBackColor = True
        '
        'vt1
        '
        Me.vt1.AutoSize = True
        Me.vt1.Checked = True
        Me.vt1.Location = New System.Drawing.Point(10, 10)
        Me.vt1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.vt1.Name = "vt1"
        Me.vt1.Size = New System.Drawing.Size(84, 22)
        Me.vt1.TabIndex = 0
        Me.vt1.TabStop = True
        Me.vt1.Text = "vt-1↑"
        Me.vt1.UseVisualStyleBackColor = True
        '
        'vtfig
        '
        Me.vtfig.BackColor = System.Drawing.Color.LightPink
        Me.vtfig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vtfig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vtfig.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.vtfig.Location = New System.Drawing.Point(515, 90)
        Me.vtfig.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.vtfig.Name = "vtfig"
        Me.vtfig.Size = New System.Drawing.Size(159, 38)
        Me.vtfig.TabIndex = 33
        Me.vtfig.Text = "v-t 図表示"
        Me.vtfig.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ytfig
        '
        Me.ytfig.BackColor = System.Drawing.Color.PeachPuff
        Me.ytfig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ytfig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ytfig.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ytfig.Location = New System.Drawing.Point(698, 90)
        Me.ytfig.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ytfig.Name = "ytfig"
        Me.ytfig.Size = New System.Drawing.Size(159, 36)
        Me.ytfig.TabIndex = 34
        Me.ytfig.Text = "y-t 図表示"
        Me.ytfig.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gHlabel
        '
        Me.gHlabel.BackColor = System.Drawing.Color.PeachPuff
        Me.gHlabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gHlabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gHlabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gHlabel.Location = New System.Drawing.Point(237, 781)
        Me.gHlabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.gHlabel.Name = "gHlabel"
        Me.gHlabel.Size = New System.Drawing.Size(274, 50)
        Me.gHlabel.TabIndex = 39
        Me.gHlabel.Text = "高さｈからの落下計算"
        Me.gHlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gH
        '
        Me.gH.BackColor = System.Drawing.Color.White
        Me.gH.Controls.Add(Me.TableLayoutPanel3)
        Me.gH.Controls.Add(Me.Label44)
        Me.gH.Controls.Add(Me.Label36)
        Me.gH.Controls.Add(Me.closegH)
        Me.gH.Location = New System.Drawing.Point(1118, 281)
        Me.gH.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gH.Name = "gH"
        Me.gH.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gH.Size = New System.Drawing.Size(206, 109)
        Me.gH.TabIndex = 40
        Me.gH.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.vtxt, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.ttxt, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label43, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label41, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label42, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.htxt, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.fallcalc, 1, 3)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(33, 144)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(313, 255)
        Me.TableLayoutPanel3.TabIndex = 40
        '
        'vtxt
        '
        Me.vtxt.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.vtxt.Location = New System.Drawing.Point(192, 136)
        Me.vtxt.Margin = New System.Windows.Forms.Padding(5, 10, 5, 4)
        Me.vtxt.Name = "vtxt"
        Me.vtxt.Size = New System.Drawing.Size(114, 31)
        Me.vtxt.TabIndex = 41
        Me.vtxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ttxt
        '
        Me.ttxt.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ttxt.Location = New System.Drawing.Point(192, 73)
        Me.ttxt.Margin = New System.Windows.Forms.Padding(5, 10, 5, 4)
        Me.ttxt.Name = "ttxt"
        Me.ttxt.Size = New System.Drawing.Size(114, 31)
        Me.ttxt.TabIndex = 40
        Me.ttxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Linen
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(5, 126)
        Me.Label43.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(177, 56)
        Me.Label43.TabIndex = 38
        Me.Label43.Text = "落下速度:m/s"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Yellow
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 0)
        Me.Label41.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(177, 48)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "落下高さ ：m"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Linen
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(5, 63)
        Me.Label42.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(177, 56)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "落下時間 ：s"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'htxt
        '
        Me.htxt.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.htxt.Location = New System.Drawing.Point(192, 10)
        Me.htxt.Margin = New System.Windows.Forms.Padding(5, 10, 5, 4)
        Me.htxt.Name = "htxt"
        Me.htxt.Size = New System.Drawing.Size(114, 31)
        Me.htxt.TabIndex = 39
        Me.htxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fallcalc
        '
        Me.fallcalc.BackColor = System.Drawing.Color.PeachPuff
        Me.fallcalc.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fallcalc.Location = New System.Drawing.Point(192, 193)
        Me.fallcalc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.fallcalc.Name = "fallcalc"
        Me.fallcalc.Size = New System.Drawing.Size(110, 42)
        Me.fallcalc.TabIndex = 42
        Me.fallcalc.Text = "計算"
        Me.fallcalc.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(47, 64)
        Me.Label44.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(233, 60)
        Me.Label44.TabIndex = 39
        Me.Label44.Text = "まず左表で計算する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下欄で高さを入れて計算へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左表に時間 ｔ を入れて補正" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.PeachPuff
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(27, 22)
        Me.Label36.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(292, 29)
        Me.Label36.TabIndex = 37
        Me.Label36.Text = "自由落下 (v0=0、k1=0)"
        '
        'closegH
        '
        Me.closegH.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.closegH.ForeColor = System.Drawing.Color.Red
        Me.closegH.Location = New System.Drawing.Point(125, 404)
        Me.closegH.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.closegH.Name = "closegH"
        Me.closegH.Size = New System.Drawing.Size(177, 44)
        Me.closegH.TabIndex = 43
        Me.closegH.Text = "この欄を閉じる"
        Me.closegH.UseVisualStyleBackColor = True
        '
        'Digit
        '
        Me.Digit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Digit.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Digit.Location = New System.Drawing.Point(964, 796)
        Me.Digit.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.Digit.Name = "Digit"
        Me.Digit.Size = New System.Drawing.Size(71, 35)
        Me.Digit.TabIndex = 6
        Me.Digit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Digit.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Yellow
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(665, 793)
        Me.Label45.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(291, 38)
        Me.Label45.TabIndex = 42
        Me.Label45.Text = "小数点以下の表示桁数"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'siyouhou
        '
        Me.siyouhou.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.siyouhou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.siyouhou.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.siyouhou.Location = New System.Drawing.Point(158, 69)
        Me.siyouhou.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.siyouhou.Name = "siyouhou"
        Me.siyouhou.Size = New System.Drawing.Size(191, 31)
        Me.siyouhou.TabIndex = 49
        Me.siyouhou.Text = "使用方法"
        Me.siyouhou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picvt
        '
        Me.picvt.BackColor = System.Drawing.Color.White
        Me.picvt.Location = New System.Drawing.Point(1137, 82)
        Me.picvt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.picvt.Name = "picvt"
        Me.picvt.Size = New System.Drawing.Size(35, 24)
        Me.picvt.TabIndex = 25
        Me.picvt.TabStop = False
        '
        'picQ
        '
        Me.picQ.BackColor = System.Drawing.Color.White
        Me.picQ.Location = New System.Drawing.Point(306, 125)
        Me.picQ.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.picQ.Name = "picQ"
        Me.picQ.Size = New System.Drawing.Size(43, 24)
        Me.picQ.TabIndex = 23
        Me.picQ.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.v_t_graph1
        Me.PictureBox2.Location = New System.Drawing.Point(1662, 519)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(135, 123)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.空気抵抗力1
        Me.PictureBox1.Location = New System.Drawing.Point(1362, 193)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(445, 273)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(145, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 44)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "投げ下ろし"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(45, 153)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 654)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "d" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "れ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "て" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ク" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "リ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ッ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ク"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lname1
        '
        Me.Lname1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lname1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Lname1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lname1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lname1.Location = New System.Drawing.Point(225, 12)
        Me.Lname1.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.Lname1.Name = "Lname1"
        Me.Lname1.Size = New System.Drawing.Size(232, 36)
        Me.Lname1.TabIndex = 11
        Me.Lname1.Text = "ピンポン球new"
        Me.Lname1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Rname1
        '
        Me.Rname1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Rname1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Rname1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Rname1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rname1.Location = New System.Drawing.Point(470, 12)
        Me.Rname1.Margin = New System.Windows.Forms.Padding(10, 9, 0, 0)
        Me.Rname1.Name = "Rname1"
        Me.Rname1.Size = New System.Drawing.Size(228, 36)
        Me.Rname1.TabIndex = 12
        Me.Rname1.Text = "パチンコ球"
        Me.Rname1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '投げ下ろし
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1924, 870)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.siyouhou)
        Me.Controls.Add(Me.Digit)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.gH)
        Me.Controls.Add(Me.gHlabel)
        Me.Controls.Add(Me.ytfig)
        Me.Controls.Add(Me.vtfig)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.picvt)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.picQ)
        Me.Controls.Add(Me.投げ上げへ)
        Me.Controls.Add(Me.table1)
        Me.Controls.Add(Me.kyuutai)
        Me.Controls.Add(Me.kyuutairei)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.situmonrei)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.end1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "投げ下ろし"
        Me.Text = "投げ下ろし"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.table1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gH.ResumeLayout(False)
        Me.gH.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.Digit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picvt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
