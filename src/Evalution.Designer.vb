Partial Class Evalution
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMainGate = New System.Windows.Forms.ComboBox
        Me.Tex_mGate = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.LinkLabel
        Me.Button11 = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtKtn = New System.Windows.Forms.ComboBox
        Me.Tex_kit = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.LinkLabel
        Me.Button12 = New System.Windows.Forms.LinkLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtKtn2 = New System.Windows.Forms.ComboBox
        Me.Tex_kit2 = New System.Windows.Forms.TextBox
        Me.btnk2 = New System.Windows.Forms.LinkLabel
        Me.btnk22 = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtBdRm = New System.Windows.Forms.ComboBox
        Me.Tex_bed = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.LinkLabel
        Me.Button13 = New System.Windows.Forms.LinkLabel
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtBdRm2 = New System.Windows.Forms.ComboBox
        Me.Tex_bed2 = New System.Windows.Forms.TextBox
        Me.btnb1 = New System.Windows.Forms.LinkLabel
        Me.btnb11 = New System.Windows.Forms.LinkLabel
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtBdRm3 = New System.Windows.Forms.ComboBox
        Me.Tex_bed3 = New System.Windows.Forms.TextBox
        Me.btnb2 = New System.Windows.Forms.LinkLabel
        Me.btnb22 = New System.Windows.Forms.LinkLabel
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtBdRm4 = New System.Windows.Forms.ComboBox
        Me.Tex_bed4 = New System.Windows.Forms.TextBox
        Me.btnb3 = New System.Windows.Forms.LinkLabel
        Me.btnb33 = New System.Windows.Forms.LinkLabel
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtchldRm = New System.Windows.Forms.ComboBox
        Me.Tex_Chld = New System.Windows.Forms.TextBox
        Me.btnChld1 = New System.Windows.Forms.LinkLabel
        Me.btnChld11 = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDngRm = New System.Windows.Forms.ComboBox
        Me.Tex_dinn = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.LinkLabel
        Me.Button14 = New System.Windows.Forms.LinkLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDrwngRm = New System.Windows.Forms.ComboBox
        Me.Tex_draw = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.LinkLabel
        Me.Button15 = New System.Windows.Forms.LinkLabel
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtPujaRm = New System.Windows.Forms.ComboBox
        Me.Tex_puja = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.LinkLabel
        Me.Button16 = New System.Windows.Forms.LinkLabel
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtGstRm = New System.Windows.Forms.ComboBox
        Me.Tex_guest = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.LinkLabel
        Me.Button17 = New System.Windows.Forms.LinkLabel
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtStdyRm = New System.Windows.Forms.ComboBox
        Me.Tex_stud = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.LinkLabel
        Me.Button18 = New System.Windows.Forms.LinkLabel
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtStrngRm = New System.Windows.Forms.ComboBox
        Me.Tex_stron = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.LinkLabel
        Me.Button19 = New System.Windows.Forms.LinkLabel
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtTlt = New System.Windows.Forms.ComboBox
        Me.Tex_toil = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.LinkLabel
        Me.Button20 = New System.Windows.Forms.LinkLabel
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtTlt2 = New System.Windows.Forms.ComboBox
        Me.Tex_toil2 = New System.Windows.Forms.TextBox
        Me.btnt1 = New System.Windows.Forms.LinkLabel
        Me.btnt11 = New System.Windows.Forms.LinkLabel
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtTlt3 = New System.Windows.Forms.ComboBox
        Me.Tex_toil3 = New System.Windows.Forms.TextBox
        Me.btnt2 = New System.Windows.Forms.LinkLabel
        Me.btnt22 = New System.Windows.Forms.LinkLabel
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtTlt4 = New System.Windows.Forms.ComboBox
        Me.Tex_toil4 = New System.Windows.Forms.TextBox
        Me.btnt3 = New System.Windows.Forms.LinkLabel
        Me.btnt33 = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TexResult = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ButtonShow = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(804, 578)
        Me.SplitContainer1.SplitterDistance = 173
        Me.SplitContainer1.TabIndex = 20
        Me.SplitContainer1.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox6.Image = My.Resources.Resources.arg_compass_url
        Me.PictureBox6.Location = New System.Drawing.Point(0, 500)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(173, 78)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 3
        Me.PictureBox6.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.Vaastu
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(173, 578)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.PapayaWhip
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label122)
        Me.SplitContainer2.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AutoScroll = True
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.PapayaWhip
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button22)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button21)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CheckBox1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ButtonShow)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnt33)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnt3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_toil4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtTlt4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label19)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnt22)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnt2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_toil3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtTlt3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label18)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnt11)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnt1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_toil2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtTlt2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label17)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button20)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button10)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_toil)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtTlt)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label11)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button19)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button9)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_stron)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtStrngRm)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label10)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button18)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button8)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_stud)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtStdyRm)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button17)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button7)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_guest)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtGstRm)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button16)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_puja)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtPujaRm)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button15)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button5)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_draw)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtDrwngRm)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button14)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_dinn)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtDngRm)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnChld11)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnChld1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_Chld)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtchldRm)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label16)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnb33)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnb3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_bed4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtBdRm4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label15)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnb22)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnb2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_bed3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtBdRm3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label14)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnb11)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnb1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_bed2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtBdRm2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label13)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button13)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_bed)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtBdRm)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnk22)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnk2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_kit2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtKtn2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button12)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_kit)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtKtn)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button11)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tex_mGate)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtMainGate)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainer2.Size = New System.Drawing.Size(627, 578)
        Me.SplitContainer2.SplitterDistance = 56
        Me.SplitContainer2.TabIndex = 1
        Me.SplitContainer2.TabStop = False
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label122.Font = New System.Drawing.Font("Monotype Corsiva", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label122.Location = New System.Drawing.Point(0, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(627, 56)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "EVALUATION OF YOUR HOUSE"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Location = New System.Drawing.Point(10, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Main Gate"
        '
        'txtMainGate
        '
        Me.txtMainGate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtMainGate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMainGate.FormattingEnabled = True
        Me.txtMainGate.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtMainGate.Location = New System.Drawing.Point(140, 10)
        Me.txtMainGate.Name = "txtMainGate"
        Me.txtMainGate.Size = New System.Drawing.Size(100, 21)
        Me.txtMainGate.TabIndex = 1
        '
        'Tex_mGate
        '
        Me.Tex_mGate.BackColor = System.Drawing.Color.White
        Me.Tex_mGate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_mGate.Location = New System.Drawing.Point(246, 10)
        Me.Tex_mGate.Name = "Tex_mGate"
        Me.Tex_mGate.ReadOnly = True
        Me.Tex_mGate.Size = New System.Drawing.Size(64, 21)
        Me.Tex_mGate.TabIndex = 60
        Me.Tex_mGate.TabStop = False
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(318, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 13)
        Me.Button1.TabIndex = 80
        Me.Button1.Text = "Know More"
        Me.Button1.Visible = False
        '
        'Button11
        '
        Me.Button11.AutoSize = True
        Me.Button11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(390, 14)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(50, 13)
        Me.Button11.TabIndex = 100
        Me.Button11.Text = "Remedy"
        Me.Button11.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label2.Location = New System.Drawing.Point(10, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Kitchen"
        '
        'txtKtn
        '
        Me.txtKtn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtKtn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKtn.FormattingEnabled = True
        Me.txtKtn.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtKtn.Location = New System.Drawing.Point(140, 34)
        Me.txtKtn.Name = "txtKtn"
        Me.txtKtn.Size = New System.Drawing.Size(100, 21)
        Me.txtKtn.TabIndex = 2
        '
        'Tex_kit
        '
        Me.Tex_kit.BackColor = System.Drawing.Color.White
        Me.Tex_kit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_kit.Location = New System.Drawing.Point(246, 34)
        Me.Tex_kit.Name = "Tex_kit"
        Me.Tex_kit.ReadOnly = True
        Me.Tex_kit.Size = New System.Drawing.Size(64, 21)
        Me.Tex_kit.TabIndex = 61
        Me.Tex_kit.TabStop = False
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(318, 38)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(66, 13)
        Me.Button2.TabIndex = 81
        Me.Button2.Text = "Know More"
        Me.Button2.Visible = False
        '
        'Button12
        '
        Me.Button12.AutoSize = True
        Me.Button12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(390, 38)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(50, 13)
        Me.Button12.TabIndex = 101
        Me.Button12.Text = "Remedy"
        Me.Button12.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label6.Location = New System.Drawing.Point(10, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Kitchen 2"
        '
        'txtKtn2
        '
        Me.txtKtn2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtKtn2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKtn2.FormattingEnabled = True
        Me.txtKtn2.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtKtn2.Location = New System.Drawing.Point(140, 58)
        Me.txtKtn2.Name = "txtKtn2"
        Me.txtKtn2.Size = New System.Drawing.Size(100, 21)
        Me.txtKtn2.TabIndex = 3
        '
        'Tex_kit2
        '
        Me.Tex_kit2.BackColor = System.Drawing.Color.White
        Me.Tex_kit2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_kit2.Location = New System.Drawing.Point(246, 58)
        Me.Tex_kit2.Name = "Tex_kit2"
        Me.Tex_kit2.ReadOnly = True
        Me.Tex_kit2.Size = New System.Drawing.Size(64, 21)
        Me.Tex_kit2.TabIndex = 62
        Me.Tex_kit2.TabStop = False
        '
        'btnk2
        '
        Me.btnk2.AutoSize = True
        Me.btnk2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnk2.Location = New System.Drawing.Point(318, 62)
        Me.btnk2.Name = "btnk2"
        Me.btnk2.Size = New System.Drawing.Size(66, 13)
        Me.btnk2.TabIndex = 82
        Me.btnk2.Text = "Know More"
        Me.btnk2.Visible = False
        '
        'btnk22
        '
        Me.btnk22.AutoSize = True
        Me.btnk22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnk22.Location = New System.Drawing.Point(390, 62)
        Me.btnk22.Name = "btnk22"
        Me.btnk22.Size = New System.Drawing.Size(50, 13)
        Me.btnk22.TabIndex = 102
        Me.btnk22.Text = "Remedy"
        Me.btnk22.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label3.Location = New System.Drawing.Point(10, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Bed Room"
        '
        'txtBdRm
        '
        Me.txtBdRm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtBdRm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBdRm.FormattingEnabled = True
        Me.txtBdRm.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtBdRm.Location = New System.Drawing.Point(140, 82)
        Me.txtBdRm.Name = "txtBdRm"
        Me.txtBdRm.Size = New System.Drawing.Size(100, 21)
        Me.txtBdRm.TabIndex = 4
        '
        'Tex_bed
        '
        Me.Tex_bed.BackColor = System.Drawing.Color.White
        Me.Tex_bed.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_bed.Location = New System.Drawing.Point(246, 82)
        Me.Tex_bed.Name = "Tex_bed"
        Me.Tex_bed.ReadOnly = True
        Me.Tex_bed.Size = New System.Drawing.Size(64, 21)
        Me.Tex_bed.TabIndex = 63
        Me.Tex_bed.TabStop = False
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(318, 86)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 13)
        Me.Button3.TabIndex = 83
        Me.Button3.Text = "Know More"
        Me.Button3.Visible = False
        '
        'Button13
        '
        Me.Button13.AutoSize = True
        Me.Button13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(390, 86)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(50, 13)
        Me.Button13.TabIndex = 103
        Me.Button13.Text = "Remedy"
        Me.Button13.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label13.Location = New System.Drawing.Point(10, 110)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 13)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Bed Room 2"
        '
        'txtBdRm2
        '
        Me.txtBdRm2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtBdRm2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBdRm2.FormattingEnabled = True
        Me.txtBdRm2.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtBdRm2.Location = New System.Drawing.Point(140, 106)
        Me.txtBdRm2.Name = "txtBdRm2"
        Me.txtBdRm2.Size = New System.Drawing.Size(100, 21)
        Me.txtBdRm2.TabIndex = 5
        '
        'Tex_bed2
        '
        Me.Tex_bed2.BackColor = System.Drawing.Color.White
        Me.Tex_bed2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_bed2.Location = New System.Drawing.Point(246, 106)
        Me.Tex_bed2.Name = "Tex_bed2"
        Me.Tex_bed2.ReadOnly = True
        Me.Tex_bed2.Size = New System.Drawing.Size(64, 21)
        Me.Tex_bed2.TabIndex = 64
        Me.Tex_bed2.TabStop = False
        '
        'btnb1
        '
        Me.btnb1.AutoSize = True
        Me.btnb1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnb1.Location = New System.Drawing.Point(318, 110)
        Me.btnb1.Name = "btnb1"
        Me.btnb1.Size = New System.Drawing.Size(66, 13)
        Me.btnb1.TabIndex = 84
        Me.btnb1.Text = "Know More"
        Me.btnb1.Visible = False
        '
        'btnb11
        '
        Me.btnb11.AutoSize = True
        Me.btnb11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnb11.Location = New System.Drawing.Point(390, 110)
        Me.btnb11.Name = "btnb11"
        Me.btnb11.Size = New System.Drawing.Size(50, 13)
        Me.btnb11.TabIndex = 104
        Me.btnb11.Text = "Remedy"
        Me.btnb11.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label14.Location = New System.Drawing.Point(10, 134)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 13)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "Bed Room 3"
        '
        'txtBdRm3
        '
        Me.txtBdRm3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtBdRm3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBdRm3.FormattingEnabled = True
        Me.txtBdRm3.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtBdRm3.Location = New System.Drawing.Point(140, 130)
        Me.txtBdRm3.Name = "txtBdRm3"
        Me.txtBdRm3.Size = New System.Drawing.Size(100, 21)
        Me.txtBdRm3.TabIndex = 6
        '
        'Tex_bed3
        '
        Me.Tex_bed3.BackColor = System.Drawing.Color.White
        Me.Tex_bed3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_bed3.Location = New System.Drawing.Point(246, 130)
        Me.Tex_bed3.Name = "Tex_bed3"
        Me.Tex_bed3.ReadOnly = True
        Me.Tex_bed3.Size = New System.Drawing.Size(64, 21)
        Me.Tex_bed3.TabIndex = 65
        Me.Tex_bed3.TabStop = False
        '
        'btnb2
        '
        Me.btnb2.AutoSize = True
        Me.btnb2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnb2.Location = New System.Drawing.Point(318, 134)
        Me.btnb2.Name = "btnb2"
        Me.btnb2.Size = New System.Drawing.Size(66, 13)
        Me.btnb2.TabIndex = 85
        Me.btnb2.Text = "Know More"
        Me.btnb2.Visible = False
        '
        'btnb22
        '
        Me.btnb22.AutoSize = True
        Me.btnb22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnb22.Location = New System.Drawing.Point(390, 134)
        Me.btnb22.Name = "btnb22"
        Me.btnb22.Size = New System.Drawing.Size(50, 13)
        Me.btnb22.TabIndex = 105
        Me.btnb22.Text = "Remedy"
        Me.btnb22.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label15.Location = New System.Drawing.Point(10, 158)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Bed Room 4"
        '
        'txtBdRm4
        '
        Me.txtBdRm4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtBdRm4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBdRm4.FormattingEnabled = True
        Me.txtBdRm4.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtBdRm4.Location = New System.Drawing.Point(140, 154)
        Me.txtBdRm4.Name = "txtBdRm4"
        Me.txtBdRm4.Size = New System.Drawing.Size(100, 21)
        Me.txtBdRm4.TabIndex = 7
        '
        'Tex_bed4
        '
        Me.Tex_bed4.BackColor = System.Drawing.Color.White
        Me.Tex_bed4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_bed4.Location = New System.Drawing.Point(246, 154)
        Me.Tex_bed4.Name = "Tex_bed4"
        Me.Tex_bed4.ReadOnly = True
        Me.Tex_bed4.Size = New System.Drawing.Size(64, 21)
        Me.Tex_bed4.TabIndex = 66
        Me.Tex_bed4.TabStop = False
        '
        'btnb3
        '
        Me.btnb3.AutoSize = True
        Me.btnb3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnb3.Location = New System.Drawing.Point(318, 158)
        Me.btnb3.Name = "btnb3"
        Me.btnb3.Size = New System.Drawing.Size(66, 13)
        Me.btnb3.TabIndex = 86
        Me.btnb3.Text = "Know More"
        Me.btnb3.Visible = False
        '
        'btnb33
        '
        Me.btnb33.AutoSize = True
        Me.btnb33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnb33.Location = New System.Drawing.Point(390, 158)
        Me.btnb33.Name = "btnb33"
        Me.btnb33.Size = New System.Drawing.Size(50, 13)
        Me.btnb33.TabIndex = 106
        Me.btnb33.Text = "Remedy"
        Me.btnb33.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label16.Location = New System.Drawing.Point(10, 182)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 13)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "Children's Room"
        '
        'txtchldRm
        '
        Me.txtchldRm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtchldRm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtchldRm.FormattingEnabled = True
        Me.txtchldRm.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtchldRm.Location = New System.Drawing.Point(140, 178)
        Me.txtchldRm.Name = "txtchldRm"
        Me.txtchldRm.Size = New System.Drawing.Size(100, 21)
        Me.txtchldRm.TabIndex = 8
        '
        'Tex_Chld
        '
        Me.Tex_Chld.BackColor = System.Drawing.Color.White
        Me.Tex_Chld.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_Chld.Location = New System.Drawing.Point(246, 178)
        Me.Tex_Chld.Name = "Tex_Chld"
        Me.Tex_Chld.ReadOnly = True
        Me.Tex_Chld.Size = New System.Drawing.Size(64, 21)
        Me.Tex_Chld.TabIndex = 67
        Me.Tex_Chld.TabStop = False
        '
        'btnChld1
        '
        Me.btnChld1.AutoSize = True
        Me.btnChld1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChld1.Location = New System.Drawing.Point(318, 182)
        Me.btnChld1.Name = "btnChld1"
        Me.btnChld1.Size = New System.Drawing.Size(66, 13)
        Me.btnChld1.TabIndex = 87
        Me.btnChld1.Text = "Know More"
        Me.btnChld1.Visible = False
        '
        'btnChld11
        '
        Me.btnChld11.AutoSize = True
        Me.btnChld11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChld11.Location = New System.Drawing.Point(390, 182)
        Me.btnChld11.Name = "btnChld11"
        Me.btnChld11.Size = New System.Drawing.Size(50, 13)
        Me.btnChld11.TabIndex = 107
        Me.btnChld11.Text = "Remedy"
        Me.btnChld11.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label4.Location = New System.Drawing.Point(10, 206)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Dining Room"
        '
        'txtDngRm
        '
        Me.txtDngRm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtDngRm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDngRm.FormattingEnabled = True
        Me.txtDngRm.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtDngRm.Location = New System.Drawing.Point(140, 202)
        Me.txtDngRm.Name = "txtDngRm"
        Me.txtDngRm.Size = New System.Drawing.Size(100, 21)
        Me.txtDngRm.TabIndex = 9
        '
        'Tex_dinn
        '
        Me.Tex_dinn.BackColor = System.Drawing.Color.White
        Me.Tex_dinn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_dinn.Location = New System.Drawing.Point(246, 202)
        Me.Tex_dinn.Name = "Tex_dinn"
        Me.Tex_dinn.ReadOnly = True
        Me.Tex_dinn.Size = New System.Drawing.Size(64, 21)
        Me.Tex_dinn.TabIndex = 68
        Me.Tex_dinn.TabStop = False
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(318, 206)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(66, 13)
        Me.Button4.TabIndex = 88
        Me.Button4.Text = "Know More"
        Me.Button4.Visible = False
        '
        'Button14
        '
        Me.Button14.AutoSize = True
        Me.Button14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(390, 206)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(50, 13)
        Me.Button14.TabIndex = 108
        Me.Button14.Text = "Remedy"
        Me.Button14.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label5.Location = New System.Drawing.Point(10, 230)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Drawing Room"
        '
        'txtDrwngRm
        '
        Me.txtDrwngRm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtDrwngRm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDrwngRm.FormattingEnabled = True
        Me.txtDrwngRm.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtDrwngRm.Location = New System.Drawing.Point(140, 226)
        Me.txtDrwngRm.Name = "txtDrwngRm"
        Me.txtDrwngRm.Size = New System.Drawing.Size(100, 21)
        Me.txtDrwngRm.TabIndex = 10
        '
        'Tex_draw
        '
        Me.Tex_draw.BackColor = System.Drawing.Color.White
        Me.Tex_draw.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_draw.Location = New System.Drawing.Point(246, 226)
        Me.Tex_draw.Name = "Tex_draw"
        Me.Tex_draw.ReadOnly = True
        Me.Tex_draw.Size = New System.Drawing.Size(64, 21)
        Me.Tex_draw.TabIndex = 69
        Me.Tex_draw.TabStop = False
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(318, 230)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(66, 13)
        Me.Button5.TabIndex = 89
        Me.Button5.Text = "Know More"
        Me.Button5.Visible = False
        '
        'Button15
        '
        Me.Button15.AutoSize = True
        Me.Button15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(390, 230)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(50, 13)
        Me.Button15.TabIndex = 109
        Me.Button15.Text = "Remedy"
        Me.Button15.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label7.Location = New System.Drawing.Point(10, 254)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "Puja Room"
        '
        'txtPujaRm
        '
        Me.txtPujaRm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtPujaRm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPujaRm.FormattingEnabled = True
        Me.txtPujaRm.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtPujaRm.Location = New System.Drawing.Point(140, 250)
        Me.txtPujaRm.Name = "txtPujaRm"
        Me.txtPujaRm.Size = New System.Drawing.Size(100, 21)
        Me.txtPujaRm.TabIndex = 11
        '
        'Tex_puja
        '
        Me.Tex_puja.BackColor = System.Drawing.Color.White
        Me.Tex_puja.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_puja.Location = New System.Drawing.Point(246, 250)
        Me.Tex_puja.Name = "Tex_puja"
        Me.Tex_puja.ReadOnly = True
        Me.Tex_puja.Size = New System.Drawing.Size(64, 21)
        Me.Tex_puja.TabIndex = 70
        Me.Tex_puja.TabStop = False
        '
        'Button6
        '
        Me.Button6.AutoSize = True
        Me.Button6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(318, 254)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(66, 13)
        Me.Button6.TabIndex = 90
        Me.Button6.Text = "Know More"
        Me.Button6.Visible = False
        '
        'Button16
        '
        Me.Button16.AutoSize = True
        Me.Button16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(390, 254)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(50, 13)
        Me.Button16.TabIndex = 110
        Me.Button16.Text = "Remedy"
        Me.Button16.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label8.Location = New System.Drawing.Point(10, 278)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 13)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "Guest Room"
        '
        'txtGstRm
        '
        Me.txtGstRm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtGstRm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGstRm.FormattingEnabled = True
        Me.txtGstRm.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtGstRm.Location = New System.Drawing.Point(140, 274)
        Me.txtGstRm.Name = "txtGstRm"
        Me.txtGstRm.Size = New System.Drawing.Size(100, 21)
        Me.txtGstRm.TabIndex = 12
        '
        'Tex_guest
        '
        Me.Tex_guest.BackColor = System.Drawing.Color.White
        Me.Tex_guest.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_guest.Location = New System.Drawing.Point(246, 274)
        Me.Tex_guest.Name = "Tex_guest"
        Me.Tex_guest.ReadOnly = True
        Me.Tex_guest.Size = New System.Drawing.Size(64, 21)
        Me.Tex_guest.TabIndex = 71
        Me.Tex_guest.TabStop = False
        '
        'Button7
        '
        Me.Button7.AutoSize = True
        Me.Button7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(318, 278)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(66, 13)
        Me.Button7.TabIndex = 91
        Me.Button7.Text = "Know More"
        Me.Button7.Visible = False
        '
        'Button17
        '
        Me.Button17.AutoSize = True
        Me.Button17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(390, 278)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(50, 13)
        Me.Button17.TabIndex = 111
        Me.Button17.Text = "Remedy"
        Me.Button17.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label9.Location = New System.Drawing.Point(10, 302)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 13)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Study Room"
        '
        'txtStdyRm
        '
        Me.txtStdyRm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtStdyRm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStdyRm.FormattingEnabled = True
        Me.txtStdyRm.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtStdyRm.Location = New System.Drawing.Point(140, 298)
        Me.txtStdyRm.Name = "txtStdyRm"
        Me.txtStdyRm.Size = New System.Drawing.Size(100, 21)
        Me.txtStdyRm.TabIndex = 13
        '
        'Tex_stud
        '
        Me.Tex_stud.BackColor = System.Drawing.Color.White
        Me.Tex_stud.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_stud.Location = New System.Drawing.Point(246, 298)
        Me.Tex_stud.Name = "Tex_stud"
        Me.Tex_stud.ReadOnly = True
        Me.Tex_stud.Size = New System.Drawing.Size(64, 21)
        Me.Tex_stud.TabIndex = 72
        Me.Tex_stud.TabStop = False
        '
        'Button8
        '
        Me.Button8.AutoSize = True
        Me.Button8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(318, 302)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(66, 13)
        Me.Button8.TabIndex = 92
        Me.Button8.Text = "Know More"
        Me.Button8.Visible = False
        '
        'Button18
        '
        Me.Button18.AutoSize = True
        Me.Button18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(390, 302)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(50, 13)
        Me.Button18.TabIndex = 112
        Me.Button18.Text = "Remedy"
        Me.Button18.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label10.Location = New System.Drawing.Point(10, 326)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 13)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "Strong Room"
        '
        'txtStrngRm
        '
        Me.txtStrngRm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtStrngRm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStrngRm.FormattingEnabled = True
        Me.txtStrngRm.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtStrngRm.Location = New System.Drawing.Point(140, 322)
        Me.txtStrngRm.Name = "txtStrngRm"
        Me.txtStrngRm.Size = New System.Drawing.Size(100, 21)
        Me.txtStrngRm.TabIndex = 14
        '
        'Tex_stron
        '
        Me.Tex_stron.BackColor = System.Drawing.Color.White
        Me.Tex_stron.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_stron.Location = New System.Drawing.Point(246, 322)
        Me.Tex_stron.Name = "Tex_stron"
        Me.Tex_stron.ReadOnly = True
        Me.Tex_stron.Size = New System.Drawing.Size(64, 21)
        Me.Tex_stron.TabIndex = 73
        Me.Tex_stron.TabStop = False
        '
        'Button9
        '
        Me.Button9.AutoSize = True
        Me.Button9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(318, 326)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(66, 13)
        Me.Button9.TabIndex = 93
        Me.Button9.Text = "Know More"
        Me.Button9.Visible = False
        '
        'Button19
        '
        Me.Button19.AutoSize = True
        Me.Button19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(390, 326)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(50, 13)
        Me.Button19.TabIndex = 113
        Me.Button19.Text = "Remedy"
        Me.Button19.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label11.Location = New System.Drawing.Point(10, 350)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "Toilet"
        '
        'txtTlt
        '
        Me.txtTlt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtTlt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTlt.FormattingEnabled = True
        Me.txtTlt.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtTlt.Location = New System.Drawing.Point(140, 346)
        Me.txtTlt.Name = "txtTlt"
        Me.txtTlt.Size = New System.Drawing.Size(100, 21)
        Me.txtTlt.TabIndex = 15
        '
        'Tex_toil
        '
        Me.Tex_toil.BackColor = System.Drawing.Color.White
        Me.Tex_toil.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_toil.Location = New System.Drawing.Point(246, 346)
        Me.Tex_toil.Name = "Tex_toil"
        Me.Tex_toil.ReadOnly = True
        Me.Tex_toil.Size = New System.Drawing.Size(64, 21)
        Me.Tex_toil.TabIndex = 74
        Me.Tex_toil.TabStop = False
        '
        'Button10
        '
        Me.Button10.AutoSize = True
        Me.Button10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(318, 350)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(66, 13)
        Me.Button10.TabIndex = 94
        Me.Button10.Text = "Know More"
        Me.Button10.Visible = False
        '
        'Button20
        '
        Me.Button20.AutoSize = True
        Me.Button20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(390, 350)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(50, 13)
        Me.Button20.TabIndex = 114
        Me.Button20.Text = "Remedy"
        Me.Button20.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label17.Location = New System.Drawing.Point(10, 374)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 13)
        Me.Label17.TabIndex = 55
        Me.Label17.Text = "Toilet 2"
        '
        'txtTlt2
        '
        Me.txtTlt2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtTlt2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTlt2.FormattingEnabled = True
        Me.txtTlt2.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtTlt2.Location = New System.Drawing.Point(140, 370)
        Me.txtTlt2.Name = "txtTlt2"
        Me.txtTlt2.Size = New System.Drawing.Size(100, 21)
        Me.txtTlt2.TabIndex = 16
        '
        'Tex_toil2
        '
        Me.Tex_toil2.BackColor = System.Drawing.Color.White
        Me.Tex_toil2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_toil2.Location = New System.Drawing.Point(246, 370)
        Me.Tex_toil2.Name = "Tex_toil2"
        Me.Tex_toil2.ReadOnly = True
        Me.Tex_toil2.Size = New System.Drawing.Size(64, 21)
        Me.Tex_toil2.TabIndex = 75
        Me.Tex_toil2.TabStop = False
        '
        'btnt1
        '
        Me.btnt1.AutoSize = True
        Me.btnt1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnt1.Location = New System.Drawing.Point(318, 374)
        Me.btnt1.Name = "btnt1"
        Me.btnt1.Size = New System.Drawing.Size(66, 13)
        Me.btnt1.TabIndex = 95
        Me.btnt1.Text = "Know More"
        Me.btnt1.Visible = False
        '
        'btnt11
        '
        Me.btnt11.AutoSize = True
        Me.btnt11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnt11.Location = New System.Drawing.Point(390, 374)
        Me.btnt11.Name = "btnt11"
        Me.btnt11.Size = New System.Drawing.Size(50, 13)
        Me.btnt11.TabIndex = 115
        Me.btnt11.Text = "Remedy"
        Me.btnt11.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label18.Location = New System.Drawing.Point(10, 398)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 13)
        Me.Label18.TabIndex = 56
        Me.Label18.Text = "Toilet 3"
        '
        'txtTlt3
        '
        Me.txtTlt3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtTlt3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTlt3.FormattingEnabled = True
        Me.txtTlt3.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtTlt3.Location = New System.Drawing.Point(140, 394)
        Me.txtTlt3.Name = "txtTlt3"
        Me.txtTlt3.Size = New System.Drawing.Size(100, 21)
        Me.txtTlt3.TabIndex = 17
        '
        'Tex_toil3
        '
        Me.Tex_toil3.BackColor = System.Drawing.Color.White
        Me.Tex_toil3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_toil3.Location = New System.Drawing.Point(246, 394)
        Me.Tex_toil3.Name = "Tex_toil3"
        Me.Tex_toil3.ReadOnly = True
        Me.Tex_toil3.Size = New System.Drawing.Size(64, 21)
        Me.Tex_toil3.TabIndex = 76
        Me.Tex_toil3.TabStop = False
        '
        'btnt2
        '
        Me.btnt2.AutoSize = True
        Me.btnt2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnt2.Location = New System.Drawing.Point(318, 398)
        Me.btnt2.Name = "btnt2"
        Me.btnt2.Size = New System.Drawing.Size(66, 13)
        Me.btnt2.TabIndex = 96
        Me.btnt2.Text = "Know More"
        Me.btnt2.Visible = False
        '
        'btnt22
        '
        Me.btnt22.AutoSize = True
        Me.btnt22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnt22.Location = New System.Drawing.Point(390, 398)
        Me.btnt22.Name = "btnt22"
        Me.btnt22.Size = New System.Drawing.Size(50, 13)
        Me.btnt22.TabIndex = 116
        Me.btnt22.Text = "Remedy"
        Me.btnt22.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label19.Location = New System.Drawing.Point(10, 422)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 13)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "Toilet 4"
        '
        'txtTlt4
        '
        Me.txtTlt4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtTlt4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTlt4.FormattingEnabled = True
        Me.txtTlt4.Items.AddRange(New Object() {"East", "West", "North", "South", "NorthEast", "NorthWest", "SouthEast", "SouthWest"})
        Me.txtTlt4.Location = New System.Drawing.Point(140, 418)
        Me.txtTlt4.Name = "txtTlt4"
        Me.txtTlt4.Size = New System.Drawing.Size(100, 21)
        Me.txtTlt4.TabIndex = 18
        '
        'Tex_toil4
        '
        Me.Tex_toil4.BackColor = System.Drawing.Color.White
        Me.Tex_toil4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex_toil4.Location = New System.Drawing.Point(246, 418)
        Me.Tex_toil4.Name = "Tex_toil4"
        Me.Tex_toil4.ReadOnly = True
        Me.Tex_toil4.Size = New System.Drawing.Size(64, 21)
        Me.Tex_toil4.TabIndex = 77
        Me.Tex_toil4.TabStop = False
        '
        'btnt3
        '
        Me.btnt3.AutoSize = True
        Me.btnt3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnt3.Location = New System.Drawing.Point(318, 422)
        Me.btnt3.Name = "btnt3"
        Me.btnt3.Size = New System.Drawing.Size(66, 13)
        Me.btnt3.TabIndex = 97
        Me.btnt3.Text = "Know More"
        Me.btnt3.Visible = False
        '
        'btnt33
        '
        Me.btnt33.AutoSize = True
        Me.btnt33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnt33.Location = New System.Drawing.Point(390, 422)
        Me.btnt33.Name = "btnt33"
        Me.btnt33.Size = New System.Drawing.Size(50, 13)
        Me.btnt33.TabIndex = 117
        Me.btnt33.Text = "Remedy"
        Me.btnt33.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.TexResult)
        Me.Panel1.Location = New System.Drawing.Point(456, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(160, 100)
        Me.Panel1.TabIndex = 30
        '
        'TexResult
        '
        Me.TexResult.BackColor = System.Drawing.Color.White
        Me.TexResult.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexResult.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TexResult.Location = New System.Drawing.Point(10, 10)
        Me.TexResult.Name = "TexResult"
        Me.TexResult.ReadOnly = True
        Me.TexResult.Size = New System.Drawing.Size(138, 30)
        Me.TexResult.TabIndex = 0
        Me.TexResult.TabStop = False
        Me.TexResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(10, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(138, 18)
        Me.Label12.TabIndex = 1
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(10, 70)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(138, 16)
        Me.ProgressBar1.TabIndex = 2
        '
        'ButtonShow
        '
        Me.ButtonShow.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonShow.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShow.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ButtonShow.Location = New System.Drawing.Point(456, 122)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(160, 25)
        Me.ButtonShow.TabIndex = 19
        Me.ButtonShow.Text = "Show"
        Me.ButtonShow.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.CheckBox1.Location = New System.Drawing.Point(456, 158)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 34)
        Me.CheckBox1.TabIndex = 31
        Me.CheckBox1.Text = "Add the other remedies to the print"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Button21.Location = New System.Drawing.Point(456, 198)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(160, 25)
        Me.Button21.TabIndex = 32
        Me.Button21.Text = "Print Remedies"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Button22.Location = New System.Drawing.Point(456, 232)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(160, 25)
        Me.Button22.TabIndex = 33
        Me.Button22.Text = "Other Remedies >>"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Evalution
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Evalution"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Evaluation Of Your House"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
