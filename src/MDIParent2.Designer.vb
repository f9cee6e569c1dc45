<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent2))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.lCN = New System.Windows.Forms.Label
        Me.lCA = New System.Windows.Forms.Label
        Me.lCnfrm = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MarkingOfYourHouseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.NumerologyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FormCheckHousePlotNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.LAYOUTOFPLOTSHAVINGVEDISHOOLASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OvercomingTheProblemOfVeedhiShoolasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlanningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToiletToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KitchanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BedRoomsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StairCaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PujaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.StudyRoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiningRoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StrongRoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.DrawingRoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SomeSuggestionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainGateFacingEastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainGateFacingWestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainGateFacingNorthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainGateFacingSouthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainGateFacingNothEastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainGateFacingSouthEastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainGateFacingNorthWestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainGateFacingSouthWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FengShuiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FengShaiTipsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FengshuiGadgetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntroductionToFengshuiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutPraticalVaatuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDtVlu = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblby = New System.Windows.Forms.Label
        Me.lblby2 = New System.Windows.Forms.Label
        Me.lbllng = New System.Windows.Forms.Label
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(753, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'lCN
        '
        Me.lCN.AutoSize = True
        Me.lCN.Location = New System.Drawing.Point(821, 16)
        Me.lCN.Name = "lCN"
        Me.lCN.Size = New System.Drawing.Size(0, 13)
        Me.lCN.TabIndex = 9
        Me.lCN.Visible = False
        '
        'lCA
        '
        Me.lCA.AutoSize = True
        Me.lCA.Location = New System.Drawing.Point(813, 3)
        Me.lCA.Name = "lCA"
        Me.lCA.Size = New System.Drawing.Size(0, 13)
        Me.lCA.TabIndex = 10
        Me.lCA.Visible = False
        '
        'lCnfrm
        '
        Me.lCnfrm.AutoSize = True
        Me.lCnfrm.Location = New System.Drawing.Point(821, 11)
        Me.lCnfrm.Name = "lCnfrm"
        Me.lCnfrm.Size = New System.Drawing.Size(0, 13)
        Me.lCnfrm.TabIndex = 11
        Me.lCnfrm.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(666, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Visible = False
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.AboutToolStripMenuItem, Me.MarkingOfYourHouseToolStripMenuItem, Me.ToolStripMenuItem18, Me.ToolStripMenuItem15})
        Me.HelpMenu.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(88, 20)
        Me.HelpMenu.Text = "&Introduction"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuItem1.Text = "New"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.AboutToolStripMenuItem.Text = "About Vaastu"
        '
        'MarkingOfYourHouseToolStripMenuItem
        '
        Me.MarkingOfYourHouseToolStripMenuItem.Name = "MarkingOfYourHouseToolStripMenuItem"
        Me.MarkingOfYourHouseToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.MarkingOfYourHouseToolStripMenuItem.Text = "Evaluation Of Your House"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuItem18.Text = " "
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuItem15.Text = "Change Footer"
        '
        'NumerologyToolStripMenuItem
        '
        Me.NumerologyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FormCheckHousePlotNoToolStripMenuItem})
        Me.NumerologyToolStripMenuItem.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.NumerologyToolStripMenuItem.Name = "NumerologyToolStripMenuItem"
        Me.NumerologyToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.NumerologyToolStripMenuItem.Text = "&Numerology"
        '
        'FormCheckHousePlotNoToolStripMenuItem
        '
        Me.FormCheckHousePlotNoToolStripMenuItem.Name = "FormCheckHousePlotNoToolStripMenuItem"
        Me.FormCheckHousePlotNoToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.FormCheckHousePlotNoToolStripMenuItem.Text = "Check House && Plot No."
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem33.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem5, Me.ToolStripMenuItem36, Me.ToolStripMenuItem10, Me.ToolStripMenuItem7, Me.ToolStripMenuItem35, Me.ToolStripMenuItem13, Me.ToolStripMenuItem2, Me.ToolStripMenuItem4, Me.ToolStripMenuItem9, Me.ToolStripMenuItem34, Me.ToolStripMenuItem8, Me.ToolStripMenuItem14, Me.ToolStripMenuItem6, Me.ToolStripMenuItem12, Me.ToolStripMenuItem11})
        Me.ToolStripMenuItem33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(72, 20)
        Me.ToolStripMenuItem33.Text = "Land/&Plot"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem3.Text = "Banks"
        Me.ToolStripMenuItem3.Visible = False
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem5.Text = "Hospitals"
        Me.ToolStripMenuItem5.Visible = False
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem36.Text = "Slope  Of Land"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem10.Text = "Building Shapes"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem7.Text = "Porch && Parking"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem35.Text = "Effect Of Corner"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem13.Text = "Over - Head Tank"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem2.Text = "Proper Soil Selection"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem4.Text = "Educational Institutes"
        Me.ToolStripMenuItem4.Visible = False
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem9.Text = "Height Of The Building"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem34.Text = "Selection Of Land/Plot"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem8.Text = "Pyra Vaastu && Pyramids"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem14.Text = "Location Of The Well/Boring"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem6.Text = "Purchase Of The Adjacent Plots"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem12.Text = "Compound Wall Of The Building"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(269, 22)
        Me.ToolStripMenuItem11.Text = "Characteristics Of Vaastu Purusha"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem29.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem30, Me.ToolStripMenuItem32, Me.ToolStripMenuItem31, Me.LAYOUTOFPLOTSHAVINGVEDISHOOLASToolStripMenuItem, Me.OvercomingTheProblemOfVeedhiShoolasToolStripMenuItem})
        Me.ToolStripMenuItem29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(69, 20)
        Me.ToolStripMenuItem29.Text = "&Entrance"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(348, 22)
        Me.ToolStripMenuItem30.Text = "Main Gate"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(348, 22)
        Me.ToolStripMenuItem32.Text = "Veedi Shoolas"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(348, 22)
        Me.ToolStripMenuItem31.Text = "Obstacles In Front Of Entrance"
        '
        'LAYOUTOFPLOTSHAVINGVEDISHOOLASToolStripMenuItem
        '
        Me.LAYOUTOFPLOTSHAVINGVEDISHOOLASToolStripMenuItem.Name = "LAYOUTOFPLOTSHAVINGVEDISHOOLASToolStripMenuItem"
        Me.LAYOUTOFPLOTSHAVINGVEDISHOOLASToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.LAYOUTOFPLOTSHAVINGVEDISHOOLASToolStripMenuItem.Text = "Layout Of Plots Having Veedi Shoolas"
        '
        'OvercomingTheProblemOfVeedhiShoolasToolStripMenuItem
        '
        Me.OvercomingTheProblemOfVeedhiShoolasToolStripMenuItem.Name = "OvercomingTheProblemOfVeedhiShoolasToolStripMenuItem"
        Me.OvercomingTheProblemOfVeedhiShoolasToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.OvercomingTheProblemOfVeedhiShoolasToolStripMenuItem.Text = "Overcoming  The  Problem  Of  Veedhi  Shoolas"
        '
        'PlanningToolStripMenuItem
        '
        Me.PlanningToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToiletToolStripMenuItem, Me.KitchanToolStripMenuItem, Me.BedRoomsToolStripMenuItem, Me.StairCaseToolStripMenuItem, Me.PujaToolStripMenuItem, Me.ToolStripMenuItem16, Me.StudyRoomToolStripMenuItem, Me.DiningRoomToolStripMenuItem, Me.StrongRoomToolStripMenuItem, Me.ToolStripMenuItem17, Me.DrawingRoomToolStripMenuItem, Me.SomeSuggestionToolStripMenuItem})
        Me.PlanningToolStripMenuItem.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.PlanningToolStripMenuItem.Name = "PlanningToolStripMenuItem"
        Me.PlanningToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.PlanningToolStripMenuItem.Text = "P&lanning"
        '
        'ToiletToolStripMenuItem
        '
        Me.ToiletToolStripMenuItem.Name = "ToiletToolStripMenuItem"
        Me.ToiletToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ToiletToolStripMenuItem.Text = "Toilet"
        '
        'KitchanToolStripMenuItem
        '
        Me.KitchanToolStripMenuItem.Name = "KitchanToolStripMenuItem"
        Me.KitchanToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.KitchanToolStripMenuItem.Text = "Kitchen"
        '
        'BedRoomsToolStripMenuItem
        '
        Me.BedRoomsToolStripMenuItem.Name = "BedRoomsToolStripMenuItem"
        Me.BedRoomsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BedRoomsToolStripMenuItem.Text = "Bed Room"
        '
        'StairCaseToolStripMenuItem
        '
        Me.StairCaseToolStripMenuItem.Name = "StairCaseToolStripMenuItem"
        Me.StairCaseToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StairCaseToolStripMenuItem.Text = "Stair Case"
        '
        'PujaToolStripMenuItem
        '
        Me.PujaToolStripMenuItem.Name = "PujaToolStripMenuItem"
        Me.PujaToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PujaToolStripMenuItem.Text = "Puja Room"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(250, 22)
        Me.ToolStripMenuItem16.Text = "Guest Room"
        '
        'StudyRoomToolStripMenuItem
        '
        Me.StudyRoomToolStripMenuItem.Name = "StudyRoomToolStripMenuItem"
        Me.StudyRoomToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StudyRoomToolStripMenuItem.Text = "Study Room"
        '
        'DiningRoomToolStripMenuItem
        '
        Me.DiningRoomToolStripMenuItem.Name = "DiningRoomToolStripMenuItem"
        Me.DiningRoomToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DiningRoomToolStripMenuItem.Text = "Dining Room"
        '
        'StrongRoomToolStripMenuItem
        '
        Me.StrongRoomToolStripMenuItem.Name = "StrongRoomToolStripMenuItem"
        Me.StrongRoomToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StrongRoomToolStripMenuItem.Text = "Strong Room"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(250, 22)
        Me.ToolStripMenuItem17.Text = "Children's Room"
        '
        'DrawingRoomToolStripMenuItem
        '
        Me.DrawingRoomToolStripMenuItem.Name = "DrawingRoomToolStripMenuItem"
        Me.DrawingRoomToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DrawingRoomToolStripMenuItem.Text = "Living Room Or Drawing Room"
        '
        'SomeSuggestionToolStripMenuItem
        '
        Me.SomeSuggestionToolStripMenuItem.Name = "SomeSuggestionToolStripMenuItem"
        Me.SomeSuggestionToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SomeSuggestionToolStripMenuItem.Text = "Some Suggestion"
        '
        'LayoutToolStripMenuItem
        '
        Me.LayoutToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.LayoutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainGateFacingEastToolStripMenuItem, Me.MainGateFacingWestToolStripMenuItem, Me.MainGateFacingNorthToolStripMenuItem, Me.MainGateFacingSouthToolStripMenuItem, Me.MainGateFacingNothEastToolStripMenuItem, Me.MainGateFacingSouthEastToolStripMenuItem, Me.MainGateFacingNorthWestToolStripMenuItem, Me.MainGateFacingSouthWToolStripMenuItem})
        Me.LayoutToolStripMenuItem.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.LayoutToolStripMenuItem.Name = "LayoutToolStripMenuItem"
        Me.LayoutToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.LayoutToolStripMenuItem.Text = "La&yout"
        '
        'MainGateFacingEastToolStripMenuItem
        '
        Me.MainGateFacingEastToolStripMenuItem.Name = "MainGateFacingEastToolStripMenuItem"
        Me.MainGateFacingEastToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MainGateFacingEastToolStripMenuItem.Text = "Main gate Facing East"
        '
        'MainGateFacingWestToolStripMenuItem
        '
        Me.MainGateFacingWestToolStripMenuItem.Name = "MainGateFacingWestToolStripMenuItem"
        Me.MainGateFacingWestToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MainGateFacingWestToolStripMenuItem.Text = "Main gate Facing west"
        '
        'MainGateFacingNorthToolStripMenuItem
        '
        Me.MainGateFacingNorthToolStripMenuItem.Name = "MainGateFacingNorthToolStripMenuItem"
        Me.MainGateFacingNorthToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MainGateFacingNorthToolStripMenuItem.Text = "Main gate Facing North"
        '
        'MainGateFacingSouthToolStripMenuItem
        '
        Me.MainGateFacingSouthToolStripMenuItem.Name = "MainGateFacingSouthToolStripMenuItem"
        Me.MainGateFacingSouthToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MainGateFacingSouthToolStripMenuItem.Text = "Main gate Facing South"
        '
        'MainGateFacingNothEastToolStripMenuItem
        '
        Me.MainGateFacingNothEastToolStripMenuItem.Name = "MainGateFacingNothEastToolStripMenuItem"
        Me.MainGateFacingNothEastToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MainGateFacingNothEastToolStripMenuItem.Text = "Main gate Facing Noth East"
        '
        'MainGateFacingSouthEastToolStripMenuItem
        '
        Me.MainGateFacingSouthEastToolStripMenuItem.Name = "MainGateFacingSouthEastToolStripMenuItem"
        Me.MainGateFacingSouthEastToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MainGateFacingSouthEastToolStripMenuItem.Text = "Main gate Facing South East"
        '
        'MainGateFacingNorthWestToolStripMenuItem
        '
        Me.MainGateFacingNorthWestToolStripMenuItem.Name = "MainGateFacingNorthWestToolStripMenuItem"
        Me.MainGateFacingNorthWestToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MainGateFacingNorthWestToolStripMenuItem.Text = "Main gate Facing North west"
        '
        'MainGateFacingSouthWToolStripMenuItem
        '
        Me.MainGateFacingSouthWToolStripMenuItem.Name = "MainGateFacingSouthWToolStripMenuItem"
        Me.MainGateFacingSouthWToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MainGateFacingSouthWToolStripMenuItem.Text = "Main gate Facing South west"
        '
        'FengShuiToolStripMenuItem
        '
        Me.FengShuiToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.FengShuiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FengShaiTipsToolStripMenuItem, Me.FengshuiGadgetsToolStripMenuItem, Me.IntroductionToFengshuiToolStripMenuItem})
        Me.FengShuiToolStripMenuItem.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FengShuiToolStripMenuItem.Name = "FengShuiToolStripMenuItem"
        Me.FengShuiToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.FengShuiToolStripMenuItem.Text = "Feng-&Shui"
        '
        'FengShaiTipsToolStripMenuItem
        '
        Me.FengShaiTipsToolStripMenuItem.Name = "FengShaiTipsToolStripMenuItem"
        Me.FengShaiTipsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.FengShaiTipsToolStripMenuItem.Text = "Feng-Shui Tips"
        '
        'FengshuiGadgetsToolStripMenuItem
        '
        Me.FengshuiGadgetsToolStripMenuItem.Name = "FengshuiGadgetsToolStripMenuItem"
        Me.FengshuiGadgetsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.FengshuiGadgetsToolStripMenuItem.Text = "Feng-shui Gadgets"
        '
        'IntroductionToFengshuiToolStripMenuItem
        '
        Me.IntroductionToFengshuiToolStripMenuItem.Name = "IntroductionToFengshuiToolStripMenuItem"
        Me.IntroductionToFengshuiToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.IntroductionToFengshuiToolStripMenuItem.Text = "Introduction To Feng-shui"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutPraticalVaatuToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutPraticalVaatuToolStripMenuItem
        '
        Me.AboutPraticalVaatuToolStripMenuItem.Name = "AboutPraticalVaatuToolStripMenuItem"
        Me.AboutPraticalVaatuToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.AboutPraticalVaatuToolStripMenuItem.Text = "About Us"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseAllToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(65, 20)
        Me.WindowsMenu.Text = "&Windows"
        Me.WindowsMenu.Visible = False
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&lose All"
        '
        'MenuStrip
        '
        Me.MenuStrip.AutoSize = False
        Me.MenuStrip.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpMenu, Me.NumerologyToolStripMenuItem, Me.ToolStripMenuItem33, Me.ToolStripMenuItem29, Me.PlanningToolStripMenuItem, Me.LayoutToolStripMenuItem, Me.FengShuiToolStripMenuItem, Me.HelpToolStripMenuItem, Me.WindowsMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(804, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(783, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Visible = False
        '
        'lblDtVlu
        '
        Me.lblDtVlu.AutoSize = True
        Me.lblDtVlu.Location = New System.Drawing.Point(708, 3)
        Me.lblDtVlu.Name = "lblDtVlu"
        Me.lblDtVlu.Size = New System.Drawing.Size(0, 13)
        Me.lblDtVlu.TabIndex = 15
        Me.lblDtVlu.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'lblby
        '
        Me.lblby.AutoSize = True
        Me.lblby.Location = New System.Drawing.Point(738, 9)
        Me.lblby.Name = "lblby"
        Me.lblby.Size = New System.Drawing.Size(39, 13)
        Me.lblby.TabIndex = 17
        Me.lblby.Text = "Label4"
        Me.lblby.Visible = False
        '
        'lblby2
        '
        Me.lblby2.AutoSize = True
        Me.lblby2.Location = New System.Drawing.Point(738, 9)
        Me.lblby2.Name = "lblby2"
        Me.lblby2.Size = New System.Drawing.Size(39, 13)
        Me.lblby2.TabIndex = 17
        Me.lblby2.Text = "Label4"
        Me.lblby2.Visible = False
        '
        'lbllng
        '
        Me.lbllng.AutoSize = True
        Me.lbllng.Location = New System.Drawing.Point(738, 3)
        Me.lbllng.Name = "lbllng"
        Me.lbllng.Size = New System.Drawing.Size(0, 13)
        Me.lbllng.TabIndex = 19
        Me.lbllng.Visible = False
        '
        'MDIParent2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.lbllng)
        Me.Controls.Add(Me.lblby2)
        Me.Controls.Add(Me.lblby)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lCnfrm)
        Me.Controls.Add(Me.lCA)
        Me.Controls.Add(Me.lCN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.lblDtVlu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIParent2"
        Me.Text = "Vaastu Syvavo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lCN As System.Windows.Forms.Label
    Friend WithEvents lCA As System.Windows.Forms.Label
    Friend WithEvents lCnfrm As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarkingOfYourHouseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumerologyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormCheckHousePlotNoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LAYOUTOFPLOTSHAVINGVEDISHOOLASToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OvercomingTheProblemOfVeedhiShoolasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlanningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KitchanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrawingRoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiningRoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PujaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BedRoomsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToiletToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudyRoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrongRoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StairCaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SomeSuggestionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainGateFacingEastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainGateFacingWestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainGateFacingNorthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainGateFacingSouthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainGateFacingNothEastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainGateFacingSouthEastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainGateFacingNorthWestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainGateFacingSouthWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FengShuiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntroductionToFengshuiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FengshuiGadgetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FengShaiTipsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutPraticalVaatuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDtVlu As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblby As System.Windows.Forms.Label
    Friend WithEvents lblby2 As System.Windows.Forms.Label
    Friend WithEvents lbllng As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
End Class
