Partial Class MDFcngNW
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDFcngNW))
        Me.LAdd = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lClr = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lName = New System.Windows.Forms.Label
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.lline = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lUnClr = New System.Windows.Forms.Label
        Me.lAbtUs = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LFtr = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.lding = New System.Windows.Forms.Label
        Me.lGst = New System.Windows.Forms.Label
        Me.ltlt3 = New System.Windows.Forms.Label
        Me.ltlt2 = New System.Windows.Forms.Label
        Me.lRdng = New System.Windows.Forms.Label
        Me.lPryr = New System.Windows.Forms.Label
        Me.lDrsng = New System.Windows.Forms.Label
        Me.lStr = New System.Windows.Forms.Label
        Me.lKtn = New System.Windows.Forms.Label
        Me.lLBY = New System.Windows.Forms.Label
        Me.lDrng = New System.Windows.Forms.Label
        Me.lTLT = New System.Windows.Forms.Label
        Me.lBD3 = New System.Windows.Forms.Label
        Me.lBD2 = New System.Windows.Forms.Label
        Me.lBD1 = New System.Windows.Forms.Label
        Me.lLvng = New System.Windows.Forms.Label
        Me.lStr2 = New System.Windows.Forms.Label
        Me.lOTS = New System.Windows.Forms.Label
        Me.lEnt = New System.Windows.Forms.Label
        Me.ltlt4 = New System.Windows.Forms.Label
        Me.lPlnt = New System.Windows.Forms.Label
        Me.lGA = New System.Windows.Forms.Label
        Me.lStOut = New System.Windows.Forms.Label
        Me.lFmly = New System.Windows.Forms.Label
        Me.lding2 = New System.Windows.Forms.Label
        Me.lStr3 = New System.Windows.Forms.Label
        Me.lDrsng2 = New System.Windows.Forms.Label
        Me.lBd4 = New System.Windows.Forms.Label
        Me.lGst2 = New System.Windows.Forms.Label
        Me.lbrk = New System.Windows.Forms.Label
        Me.l2 = New System.Windows.Forms.Label
        Me.l1 = New System.Windows.Forms.Label
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.btnPrnt = New System.Windows.Forms.Button
        Me.btnPPrvw = New System.Windows.Forms.Button
        Me.btnExt = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ch = New System.Windows.Forms.ComboBox
        Me.cbBdRm = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.cw = New System.Windows.Forms.ComboBox
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.lftr2 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LAdd
        '
        Me.LAdd.AutoSize = True
        Me.LAdd.Location = New System.Drawing.Point(9, 28)
        Me.LAdd.Name = "LAdd"
        Me.LAdd.Size = New System.Drawing.Size(0, 13)
        Me.LAdd.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 3
        '
        'lClr
        '
        Me.lClr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lClr.Location = New System.Drawing.Point(3, 16)
        Me.lClr.Name = "lClr"
        Me.lClr.Size = New System.Drawing.Size(427, 24)
        Me.lClr.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LAdd)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lName)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(316, 59)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'lName
        '
        Me.lName.AutoSize = True
        Me.lName.Location = New System.Drawing.Point(9, 13)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(0, 13)
        Me.lName.TabIndex = 2
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.IsSplitterFixed = True
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.lline)
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.PictureBox2)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer4.Panel2.Controls.Add(Me.LFtr)
        Me.SplitContainer4.Panel2.Controls.Add(Me.PictureBox3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lding)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lGst)
        Me.SplitContainer4.Panel2.Controls.Add(Me.ltlt3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.ltlt2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lRdng)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lPryr)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lDrsng)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lStr)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lKtn)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lLBY)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lDrng)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lTLT)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lBD3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lBD2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lBD1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lLvng)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lStr2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lOTS)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lEnt)
        Me.SplitContainer4.Panel2.Controls.Add(Me.ltlt4)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lPlnt)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lGA)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lStOut)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lFmly)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lding2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lStr3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lDrsng2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lBd4)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lGst2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.lbrk)
        Me.SplitContainer4.Panel2.Controls.Add(Me.l2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.l1)
        Me.SplitContainer4.Size = New System.Drawing.Size(627, 512)
        Me.SplitContainer4.SplitterDistance = 316
        Me.SplitContainer4.TabIndex = 0
        Me.SplitContainer4.TabStop = False
        '
        'lline
        '
        Me.lline.AutoSize = True
        Me.lline.Location = New System.Drawing.Point(5000, 5000)
        Me.lline.Name = "lline"
        Me.lline.Size = New System.Drawing.Size(0, 13)
        Me.lline.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lUnClr)
        Me.GroupBox2.Controls.Add(Me.lAbtUs)
        Me.GroupBox2.Controls.Add(Me.lClr)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(0, 415)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(316, 97)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'lUnClr
        '
        Me.lUnClr.AutoSize = True
        Me.lUnClr.Location = New System.Drawing.Point(3, 40)
        Me.lUnClr.Name = "lUnClr"
        Me.lUnClr.Size = New System.Drawing.Size(0, 13)
        Me.lUnClr.TabIndex = 7
        Me.lUnClr.Visible = False
        '
        'lAbtUs
        '
        Me.lAbtUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAbtUs.Location = New System.Drawing.Point(4, 62)
        Me.lAbtUs.Name = "lAbtUs"
        Me.lAbtUs.Size = New System.Drawing.Size(369, 34)
        Me.lAbtUs.TabIndex = 6
        Me.lAbtUs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = Global.Vaastu_Syvavo.My.Resources.Resources.Background_20Well_20House
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(316, 512)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'LFtr
        '
        Me.LFtr.AutoSize = True
        Me.LFtr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LFtr.Location = New System.Drawing.Point(5000, 5000)
        Me.LFtr.Name = "LFtr"
        Me.LFtr.Size = New System.Drawing.Size(0, 13)
        Me.LFtr.TabIndex = 86
        Me.LFtr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(307, 512)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 68
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'lding
        '
        Me.lding.AutoSize = True
        Me.lding.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lding.Location = New System.Drawing.Point(273, 495)
        Me.lding.Name = "lding"
        Me.lding.Size = New System.Drawing.Size(35, 13)
        Me.lding.TabIndex = 67
        Me.lding.Text = "Dinng"
        Me.lding.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lGst
        '
        Me.lGst.AutoSize = True
        Me.lGst.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lGst.Location = New System.Drawing.Point(278, 495)
        Me.lGst.Name = "lGst"
        Me.lGst.Size = New System.Drawing.Size(23, 13)
        Me.lGst.TabIndex = 13
        Me.lGst.Text = "Gst"
        Me.lGst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ltlt3
        '
        Me.ltlt3.AutoSize = True
        Me.ltlt3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ltlt3.Location = New System.Drawing.Point(270, 487)
        Me.ltlt3.Name = "ltlt3"
        Me.ltlt3.Size = New System.Drawing.Size(25, 13)
        Me.ltlt3.TabIndex = 12
        Me.ltlt3.Text = "Tlt3"
        Me.ltlt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ltlt2
        '
        Me.ltlt2.AutoSize = True
        Me.ltlt2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ltlt2.Location = New System.Drawing.Point(277, 495)
        Me.ltlt2.Name = "ltlt2"
        Me.ltlt2.Size = New System.Drawing.Size(25, 13)
        Me.ltlt2.TabIndex = 11
        Me.ltlt2.Text = "Tlt2"
        Me.ltlt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lRdng
        '
        Me.lRdng.AutoSize = True
        Me.lRdng.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lRdng.Location = New System.Drawing.Point(277, 495)
        Me.lRdng.Name = "lRdng"
        Me.lRdng.Size = New System.Drawing.Size(33, 13)
        Me.lRdng.TabIndex = 10
        Me.lRdng.Text = "Rdng"
        Me.lRdng.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lPryr
        '
        Me.lPryr.AutoSize = True
        Me.lPryr.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lPryr.Location = New System.Drawing.Point(277, 495)
        Me.lPryr.Name = "lPryr"
        Me.lPryr.Size = New System.Drawing.Size(25, 13)
        Me.lPryr.TabIndex = 9
        Me.lPryr.Text = "Pryr"
        Me.lPryr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lDrsng
        '
        Me.lDrsng.AutoSize = True
        Me.lDrsng.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lDrsng.Location = New System.Drawing.Point(282, 495)
        Me.lDrsng.Name = "lDrsng"
        Me.lDrsng.Size = New System.Drawing.Size(35, 13)
        Me.lDrsng.TabIndex = 8
        Me.lDrsng.Text = "Drsng"
        Me.lDrsng.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lStr
        '
        Me.lStr.AutoSize = True
        Me.lStr.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lStr.Location = New System.Drawing.Point(274, 487)
        Me.lStr.Name = "lStr"
        Me.lStr.Size = New System.Drawing.Size(26, 13)
        Me.lStr.TabIndex = 7
        Me.lStr.Text = "Stor"
        Me.lStr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lKtn
        '
        Me.lKtn.AutoSize = True
        Me.lKtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lKtn.Location = New System.Drawing.Point(270, 495)
        Me.lKtn.Name = "lKtn"
        Me.lKtn.Size = New System.Drawing.Size(23, 13)
        Me.lKtn.TabIndex = 5
        Me.lKtn.Text = "Ktn"
        Me.lKtn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lLBY
        '
        Me.lLBY.AutoSize = True
        Me.lLBY.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lLBY.Location = New System.Drawing.Point(265, 495)
        Me.lLBY.Name = "lLBY"
        Me.lLBY.Size = New System.Drawing.Size(24, 13)
        Me.lLBY.TabIndex = 3
        Me.lLBY.Text = "Lby"
        Me.lLBY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lDrng
        '
        Me.lDrng.AutoSize = True
        Me.lDrng.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lDrng.Location = New System.Drawing.Point(270, 495)
        Me.lDrng.Name = "lDrng"
        Me.lDrng.Size = New System.Drawing.Size(30, 13)
        Me.lDrng.TabIndex = 6
        Me.lDrng.Text = "Drng"
        Me.lDrng.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTLT
        '
        Me.lTLT.AutoSize = True
        Me.lTLT.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lTLT.Location = New System.Drawing.Point(281, 495)
        Me.lTLT.Name = "lTLT"
        Me.lTLT.Size = New System.Drawing.Size(19, 13)
        Me.lTLT.TabIndex = 2
        Me.lTLT.Text = "Tlt"
        Me.lTLT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lBD3
        '
        Me.lBD3.AutoSize = True
        Me.lBD3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lBD3.Location = New System.Drawing.Point(275, 495)
        Me.lBD3.Name = "lBD3"
        Me.lBD3.Size = New System.Drawing.Size(25, 13)
        Me.lBD3.TabIndex = 4
        Me.lBD3.Text = "bd3"
        Me.lBD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lBD2
        '
        Me.lBD2.AutoSize = True
        Me.lBD2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lBD2.Location = New System.Drawing.Point(275, 495)
        Me.lBD2.Name = "lBD2"
        Me.lBD2.Size = New System.Drawing.Size(25, 13)
        Me.lBD2.TabIndex = 1
        Me.lBD2.Text = "bd2"
        Me.lBD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lBD1
        '
        Me.lBD1.AutoSize = True
        Me.lBD1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lBD1.Location = New System.Drawing.Point(275, 495)
        Me.lBD1.Name = "lBD1"
        Me.lBD1.Size = New System.Drawing.Size(25, 13)
        Me.lBD1.TabIndex = 66
        Me.lBD1.Text = "bd1"
        Me.lBD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lLvng
        '
        Me.lLvng.AutoSize = True
        Me.lLvng.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lLvng.Location = New System.Drawing.Point(273, 495)
        Me.lLvng.Name = "lLvng"
        Me.lLvng.Size = New System.Drawing.Size(31, 13)
        Me.lLvng.TabIndex = 69
        Me.lLvng.Text = "Lvng"
        Me.lLvng.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lStr2
        '
        Me.lStr2.AutoSize = True
        Me.lStr2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lStr2.Location = New System.Drawing.Point(277, 498)
        Me.lStr2.Name = "lStr2"
        Me.lStr2.Size = New System.Drawing.Size(26, 13)
        Me.lStr2.TabIndex = 70
        Me.lStr2.Text = "Str2"
        Me.lStr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lOTS
        '
        Me.lOTS.AutoSize = True
        Me.lOTS.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lOTS.Location = New System.Drawing.Point(275, 495)
        Me.lOTS.Name = "lOTS"
        Me.lOTS.Size = New System.Drawing.Size(29, 13)
        Me.lOTS.TabIndex = 71
        Me.lOTS.Text = "OTS"
        Me.lOTS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEnt
        '
        Me.lEnt.AutoSize = True
        Me.lEnt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lEnt.Location = New System.Drawing.Point(281, 495)
        Me.lEnt.Name = "lEnt"
        Me.lEnt.Size = New System.Drawing.Size(23, 13)
        Me.lEnt.TabIndex = 73
        Me.lEnt.Text = "Ent"
        Me.lEnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ltlt4
        '
        Me.ltlt4.AutoSize = True
        Me.ltlt4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ltlt4.Location = New System.Drawing.Point(278, 495)
        Me.ltlt4.Name = "ltlt4"
        Me.ltlt4.Size = New System.Drawing.Size(25, 13)
        Me.ltlt4.TabIndex = 72
        Me.ltlt4.Text = "Tlt4"
        Me.ltlt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lPlnt
        '
        Me.lPlnt.AutoSize = True
        Me.lPlnt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lPlnt.Location = New System.Drawing.Point(277, 495)
        Me.lPlnt.Name = "lPlnt"
        Me.lPlnt.Size = New System.Drawing.Size(25, 13)
        Me.lPlnt.TabIndex = 74
        Me.lPlnt.Text = "Plnt"
        Me.lPlnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lGA
        '
        Me.lGA.AutoSize = True
        Me.lGA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lGA.Location = New System.Drawing.Point(275, 498)
        Me.lGA.Name = "lGA"
        Me.lGA.Size = New System.Drawing.Size(31, 13)
        Me.lGA.TabIndex = 75
        Me.lGA.Text = "GrnA"
        Me.lGA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lStOut
        '
        Me.lStOut.AutoSize = True
        Me.lStOut.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lStOut.Location = New System.Drawing.Point(272, 495)
        Me.lStOut.Name = "lStOut"
        Me.lStOut.Size = New System.Drawing.Size(32, 13)
        Me.lStOut.TabIndex = 76
        Me.lStOut.Text = "Stout"
        Me.lStOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lFmly
        '
        Me.lFmly.AutoSize = True
        Me.lFmly.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lFmly.Location = New System.Drawing.Point(279, 495)
        Me.lFmly.Name = "lFmly"
        Me.lFmly.Size = New System.Drawing.Size(28, 13)
        Me.lFmly.TabIndex = 77
        Me.lFmly.Text = "Fmly"
        Me.lFmly.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lding2
        '
        Me.lding2.AutoSize = True
        Me.lding2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lding2.Location = New System.Drawing.Point(273, 498)
        Me.lding2.Name = "lding2"
        Me.lding2.Size = New System.Drawing.Size(33, 13)
        Me.lding2.TabIndex = 78
        Me.lding2.Text = "ding2"
        Me.lding2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lStr3
        '
        Me.lStr3.AutoSize = True
        Me.lStr3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lStr3.Location = New System.Drawing.Point(280, 495)
        Me.lStr3.Name = "lStr3"
        Me.lStr3.Size = New System.Drawing.Size(26, 13)
        Me.lStr3.TabIndex = 79
        Me.lStr3.Text = "Str3"
        Me.lStr3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lDrsng2
        '
        Me.lDrsng2.AutoSize = True
        Me.lDrsng2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lDrsng2.Location = New System.Drawing.Point(263, 495)
        Me.lDrsng2.Name = "lDrsng2"
        Me.lDrsng2.Size = New System.Drawing.Size(41, 13)
        Me.lDrsng2.TabIndex = 80
        Me.lDrsng2.Text = "Drsng2"
        Me.lDrsng2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lBd4
        '
        Me.lBd4.AutoSize = True
        Me.lBd4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lBd4.Location = New System.Drawing.Point(276, 495)
        Me.lBd4.Name = "lBd4"
        Me.lBd4.Size = New System.Drawing.Size(26, 13)
        Me.lBd4.TabIndex = 81
        Me.lBd4.Text = "Bd4"
        Me.lBd4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lGst2
        '
        Me.lGst2.AutoSize = True
        Me.lGst2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lGst2.Location = New System.Drawing.Point(277, 499)
        Me.lGst2.Name = "lGst2"
        Me.lGst2.Size = New System.Drawing.Size(29, 13)
        Me.lGst2.TabIndex = 82
        Me.lGst2.Text = "Gst2"
        Me.lGst2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbrk
        '
        Me.lbrk.AutoSize = True
        Me.lbrk.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lbrk.Location = New System.Drawing.Point(270, 498)
        Me.lbrk.Name = "lbrk"
        Me.lbrk.Size = New System.Drawing.Size(37, 13)
        Me.lbrk.TabIndex = 85
        Me.lbrk.Text = "BrkFst"
        Me.lbrk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l2
        '
        Me.l2.AutoSize = True
        Me.l2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.l2.Location = New System.Drawing.Point(291, 498)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(15, 13)
        Me.l2.TabIndex = 84
        Me.l2.Text = "l2"
        Me.l2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.l1.Location = New System.Drawing.Point(291, 495)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(15, 13)
        Me.l1.TabIndex = 83
        Me.l1.Text = "l1"
        Me.l1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.SplitContainer4)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer3.Panel2.Controls.Add(Me.btnPrnt)
        Me.SplitContainer3.Panel2.Controls.Add(Me.btnPPrvw)
        Me.SplitContainer3.Panel2.Controls.Add(Me.btnExt)
        Me.SplitContainer3.Size = New System.Drawing.Size(627, 544)
        Me.SplitContainer3.SplitterDistance = 512
        Me.SplitContainer3.TabIndex = 42
        Me.SplitContainer3.TabStop = False
        '
        'btnPrnt
        '
        Me.btnPrnt.BackColor = System.Drawing.Color.Transparent
        Me.btnPrnt.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrnt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrnt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPrnt.Location = New System.Drawing.Point(386, 0)
        Me.btnPrnt.Name = "btnPrnt"
        Me.btnPrnt.Size = New System.Drawing.Size(74, 28)
        Me.btnPrnt.TabIndex = 4
        Me.btnPrnt.Text = "&Print"
        Me.btnPrnt.UseVisualStyleBackColor = False
        Me.btnPrnt.Visible = False
        '
        'btnPPrvw
        '
        Me.btnPPrvw.BackColor = System.Drawing.Color.Transparent
        Me.btnPPrvw.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPPrvw.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPPrvw.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPPrvw.Location = New System.Drawing.Point(460, 0)
        Me.btnPPrvw.Name = "btnPPrvw"
        Me.btnPPrvw.Size = New System.Drawing.Size(93, 28)
        Me.btnPPrvw.TabIndex = 5
        Me.btnPPrvw.Text = "Print Pre&view"
        Me.btnPPrvw.UseVisualStyleBackColor = False
        Me.btnPPrvw.Visible = False
        '
        'btnExt
        '
        Me.btnExt.BackColor = System.Drawing.Color.Transparent
        Me.btnExt.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnExt.Location = New System.Drawing.Point(553, 0)
        Me.btnExt.Name = "btnExt"
        Me.btnExt.Size = New System.Drawing.Size(74, 28)
        Me.btnExt.TabIndex = 6
        Me.btnExt.Text = "Exit"
        Me.btnExt.UseVisualStyleBackColor = False
        Me.btnExt.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label6.Location = New System.Drawing.Point(4, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Width :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label5.Location = New System.Drawing.Point(136, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Height :"
        '
        'ch
        '
        Me.ch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch.FormattingEnabled = True
        Me.ch.Location = New System.Drawing.Point(188, 5)
        Me.ch.Name = "ch"
        Me.ch.Size = New System.Drawing.Size(77, 21)
        Me.ch.TabIndex = 1
        '
        'cbBdRm
        '
        Me.cbBdRm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBdRm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBdRm.FormattingEnabled = True
        Me.cbBdRm.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cbBdRm.Location = New System.Drawing.Point(353, 5)
        Me.cbBdRm.Name = "cbBdRm"
        Me.cbBdRm.Size = New System.Drawing.Size(77, 21)
        Me.cbBdRm.TabIndex = 2
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(490, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox1.TabIndex = 39
        Me.ComboBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(437, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(45, 21)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Location = New System.Drawing.Point(273, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Bed Room :"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(1024, 712)
        Me.PrintPreviewDialog1.DataBindings.Add(New System.Windows.Forms.Binding("WindowState", Global.Vaastu_Syvavo.My.MySettings.Default, "Maximized", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        Me.PrintPreviewDialog1.WindowState = Global.Vaastu_Syvavo.My.MySettings.Default.Maximized
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(779, 556)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "0"
        Me.Label4.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Button4.Location = New System.Drawing.Point(782, 551)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(10, 23)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'cw
        '
        Me.cw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cw.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cw.FormattingEnabled = True
        Me.cw.Location = New System.Drawing.Point(53, 5)
        Me.cw.Name = "cw"
        Me.cw.Size = New System.Drawing.Size(77, 21)
        Me.cw.TabIndex = 0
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.cbBdRm)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ch)
        Me.SplitContainer2.Panel1.Controls.Add(Me.cw)
        Me.SplitContainer2.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainer2.Size = New System.Drawing.Size(627, 578)
        Me.SplitContainer2.SplitterDistance = 30
        Me.SplitContainer2.TabIndex = 1
        Me.SplitContainer2.TabStop = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.White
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
        Me.SplitContainer1.TabIndex = 33
        Me.SplitContainer1.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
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
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(173, 578)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'lftr2
        '
        Me.lftr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lftr2.Location = New System.Drawing.Point(5000, 5000)
        Me.lftr2.Name = "lftr2"
        Me.lftr2.Size = New System.Drawing.Size(0, 13)
        Me.lftr2.TabIndex = 34
        Me.lftr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MDFcngNW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.lftr2)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MDFcngNW"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Gate Facing East"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
