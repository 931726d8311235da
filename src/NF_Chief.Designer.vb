<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NF_Chief
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewChiefToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveChiefToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintFrontPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintBackPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutoSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpellCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ValidateReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InternetHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutNavFit98AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tabCBack = New System.Windows.Forms.TabPage
        Me.lblBlock41 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.tbCRSInfo = New System.Windows.Forms.TextBox
        Me.tbCSumGrpAvg = New System.Windows.Forms.TextBox
        Me.tbCRSAddress = New System.Windows.Forms.TextBox
        Me.tbCSummaryEP = New System.Windows.Forms.TextBox
        Me.tbCSummaryMP = New System.Windows.Forms.TextBox
        Me.tbCSummaryProm = New System.Windows.Forms.TextBox
        Me.tbCSummaryProg = New System.Windows.Forms.TextBox
        Me.tbCSummarySP = New System.Windows.Forms.TextBox
        Me.cbCPromRecEP = New System.Windows.Forms.CheckBox
        Me.cbCPromRecMP = New System.Windows.Forms.CheckBox
        Me.cbCPromRecProm = New System.Windows.Forms.CheckBox
        Me.cbCPromRecProg = New System.Windows.Forms.CheckBox
        Me.cbCPromRecSP = New System.Windows.Forms.CheckBox
        Me.cbCPromRecNOB = New System.Windows.Forms.CheckBox
        Me.tbCComments = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.cbCStatementNo = New System.Windows.Forms.CheckBox
        Me.cbCStatementYes = New System.Windows.Forms.CheckBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.coCCommentsPitch = New System.Windows.Forms.ComboBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.tbCRecommendB = New System.Windows.Forms.TextBox
        Me.tbCRecommendA = New System.Windows.Forms.TextBox
        Me.tbCIndTraitAvg = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.cbCTeam5 = New System.Windows.Forms.CheckBox
        Me.cbCTeam2 = New System.Windows.Forms.CheckBox
        Me.cbCTeam4 = New System.Windows.Forms.CheckBox
        Me.cbCTeam3 = New System.Windows.Forms.CheckBox
        Me.cbCTeam1 = New System.Windows.Forms.CheckBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.cbCTeamNOB = New System.Windows.Forms.CheckBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.cbCMIL5 = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.cbCMIL2 = New System.Windows.Forms.CheckBox
        Me.cbCMIL4 = New System.Windows.Forms.CheckBox
        Me.cbCMIL3 = New System.Windows.Forms.CheckBox
        Me.cbCMIL1 = New System.Windows.Forms.CheckBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.cbCMILNOB = New System.Windows.Forms.CheckBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.tbCRate2 = New System.Windows.Forms.TextBox
        Me.tbCDesig2 = New System.Windows.Forms.TextBox
        Me.tbCName2 = New System.Windows.Forms.TextBox
        Me.tbCSSN2 = New System.Windows.Forms.MaskedTextBox
        Me.Label383 = New System.Windows.Forms.Label
        Me.Label405 = New System.Windows.Forms.Label
        Me.Label406 = New System.Windows.Forms.Label
        Me.Label407 = New System.Windows.Forms.Label
        Me.Label408 = New System.Windows.Forms.Label
        Me.Label409 = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape79 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape78 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape77 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape76 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape75 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape74 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape73 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape72 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape71 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape70 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape69 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape68 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape67 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape66 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape65 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape64 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape63 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape62 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape61 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape60 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape59 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape58 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape57 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape56 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape53 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape51 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape50 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape49 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape48 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape47 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape46 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape45 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape44 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape43 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.tabCFront = New System.Windows.Forms.TabPage
        Me.lblBlock29 = New System.Windows.Forms.Label
        Me.lblBlock28 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.cbCOpsCdr = New System.Windows.Forms.CheckBox
        Me.coCDateCounseled = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.cbCEO2 = New System.Windows.Forms.CheckBox
        Me.Label234 = New System.Windows.Forms.Label
        Me.cbCEO5 = New System.Windows.Forms.CheckBox
        Me.cbCEO4 = New System.Windows.Forms.CheckBox
        Me.cbCEO3 = New System.Windows.Forms.CheckBox
        Me.cbCEO1 = New System.Windows.Forms.CheckBox
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.cbCEONOB = New System.Windows.Forms.CheckBox
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.cbCMis2 = New System.Windows.Forms.CheckBox
        Me.Label256 = New System.Windows.Forms.Label
        Me.cbCMis5 = New System.Windows.Forms.CheckBox
        Me.Label257 = New System.Windows.Forms.Label
        Me.cbCMis4 = New System.Windows.Forms.CheckBox
        Me.cbCMis3 = New System.Windows.Forms.CheckBox
        Me.cbCMis1 = New System.Windows.Forms.CheckBox
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.cbCMisNOB = New System.Windows.Forms.CheckBox
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.cbCProf2 = New System.Windows.Forms.CheckBox
        Me.cbCProf5 = New System.Windows.Forms.CheckBox
        Me.cbCProf4 = New System.Windows.Forms.CheckBox
        Me.cbCProf3 = New System.Windows.Forms.CheckBox
        Me.cbCProf1 = New System.Windows.Forms.CheckBox
        Me.Label278 = New System.Windows.Forms.Label
        Me.cbCProfNOB = New System.Windows.Forms.CheckBox
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.cbCTac2 = New System.Windows.Forms.CheckBox
        Me.cbCLead2 = New System.Windows.Forms.CheckBox
        Me.cbCTac5 = New System.Windows.Forms.CheckBox
        Me.cbCTac4 = New System.Windows.Forms.CheckBox
        Me.cbCTac3 = New System.Windows.Forms.CheckBox
        Me.cbCTac1 = New System.Windows.Forms.CheckBox
        Me.Label292 = New System.Windows.Forms.Label
        Me.cbCTacNOB = New System.Windows.Forms.CheckBox
        Me.Label299 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.cbCLead5 = New System.Windows.Forms.CheckBox
        Me.cbCLead4 = New System.Windows.Forms.CheckBox
        Me.cbCLead3 = New System.Windows.Forms.CheckBox
        Me.cbCLead1 = New System.Windows.Forms.CheckBox
        Me.Label314 = New System.Windows.Forms.Label
        Me.cbCLeadNOB = New System.Windows.Forms.CheckBox
        Me.Label320 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.Label329 = New System.Windows.Forms.Label
        Me.Label332 = New System.Windows.Forms.Label
        Me.Label338 = New System.Windows.Forms.Label
        Me.Label344 = New System.Windows.Forms.Label
        Me.Label345 = New System.Windows.Forms.Label
        Me.Label346 = New System.Windows.Forms.Label
        Me.Label347 = New System.Windows.Forms.Label
        Me.Label348 = New System.Windows.Forms.Label
        Me.Label349 = New System.Windows.Forms.Label
        Me.Label350 = New System.Windows.Forms.Label
        Me.Label351 = New System.Windows.Forms.Label
        Me.Label352 = New System.Windows.Forms.Label
        Me.Label353 = New System.Windows.Forms.Label
        Me.Label354 = New System.Windows.Forms.Label
        Me.Label355 = New System.Windows.Forms.Label
        Me.Label356 = New System.Windows.Forms.Label
        Me.Label357 = New System.Windows.Forms.Label
        Me.Label358 = New System.Windows.Forms.Label
        Me.Label359 = New System.Windows.Forms.Label
        Me.Label360 = New System.Windows.Forms.Label
        Me.Label361 = New System.Windows.Forms.Label
        Me.tbCCounselor = New System.Windows.Forms.TextBox
        Me.tbCPrimaryDuty = New System.Windows.Forms.TextBox
        Me.tbCDuties = New System.Windows.Forms.TextBox
        Me.tbCRSUIC = New System.Windows.Forms.TextBox
        Me.tbCRSTitle = New System.Windows.Forms.TextBox
        Me.tbCRSDesig = New System.Windows.Forms.TextBox
        Me.tbCRSGrade = New System.Windows.Forms.TextBox
        Me.tbCReportingSenior = New System.Windows.Forms.TextBox
        Me.tbCPhysicalReadiness = New System.Windows.Forms.TextBox
        Me.tbCShipStation = New System.Windows.Forms.TextBox
        Me.tbCRate1 = New System.Windows.Forms.TextBox
        Me.tbCDesig1 = New System.Windows.Forms.TextBox
        Me.tbCUIC = New System.Windows.Forms.TextBox
        Me.tbCName1 = New System.Windows.Forms.TextBox
        Me.tbCAchievements = New System.Windows.Forms.TextBox
        Me.Label362 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.tbCRSSSN = New System.Windows.Forms.MaskedTextBox
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label369 = New System.Windows.Forms.Label
        Me.Label370 = New System.Windows.Forms.Label
        Me.Label371 = New System.Windows.Forms.Label
        Me.Label372 = New System.Windows.Forms.Label
        Me.Label373 = New System.Windows.Forms.Label
        Me.coCBilletSubcat = New System.Windows.Forms.ComboBox
        Me.Label374 = New System.Windows.Forms.Label
        Me.Label375 = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.cbCConcurrent = New System.Windows.Forms.CheckBox
        Me.Label377 = New System.Windows.Forms.Label
        Me.cbCRegular = New System.Windows.Forms.CheckBox
        Me.Label378 = New System.Windows.Forms.Label
        Me.cbCNOB = New System.Windows.Forms.CheckBox
        Me.Label379 = New System.Windows.Forms.Label
        Me.Label380 = New System.Windows.Forms.Label
        Me.dteCToDate = New System.Windows.Forms.DateTimePicker
        Me.dteCFromDate = New System.Windows.Forms.DateTimePicker
        Me.Label381 = New System.Windows.Forms.Label
        Me.Label382 = New System.Windows.Forms.Label
        Me.Label384 = New System.Windows.Forms.Label
        Me.cbCSpecial = New System.Windows.Forms.CheckBox
        Me.cbCFrocking = New System.Windows.Forms.CheckBox
        Me.Label385 = New System.Windows.Forms.Label
        Me.Label386 = New System.Windows.Forms.Label
        Me.Label387 = New System.Windows.Forms.Label
        Me.cbCDetInd = New System.Windows.Forms.CheckBox
        Me.Label388 = New System.Windows.Forms.Label
        Me.Label389 = New System.Windows.Forms.Label
        Me.Label390 = New System.Windows.Forms.Label
        Me.lblCPeriodic = New System.Windows.Forms.Label
        Me.cbCPeriodic = New System.Windows.Forms.CheckBox
        Me.lblCRptType = New System.Windows.Forms.Label
        Me.dteCDateReported = New System.Windows.Forms.DateTimePicker
        Me.lblCDateReported = New System.Windows.Forms.Label
        Me.coCPromotionStatus = New System.Windows.Forms.ComboBox
        Me.lblCPromotionStatus = New System.Windows.Forms.Label
        Me.lblCType2 = New System.Windows.Forms.Label
        Me.lblCShipStation = New System.Windows.Forms.Label
        Me.lblCUIC = New System.Windows.Forms.Label
        Me.cbCATADSW = New System.Windows.Forms.CheckBox
        Me.cbCInactive = New System.Windows.Forms.CheckBox
        Me.cbCTAR = New System.Windows.Forms.CheckBox
        Me.cbCActive = New System.Windows.Forms.CheckBox
        Me.lblCType1 = New System.Windows.Forms.Label
        Me.tbCSSN1 = New System.Windows.Forms.MaskedTextBox
        Me.lblCSSN1 = New System.Windows.Forms.Label
        Me.lblCDesig1 = New System.Windows.Forms.Label
        Me.lblCRate1 = New System.Windows.Forms.Label
        Me.lblCName1 = New System.Windows.Forms.Label
        Me.Label403 = New System.Windows.Forms.Label
        Me.lblCRpt1 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape42 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape41 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape40 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape39 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape38 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape37 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape36 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape35 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape34 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.tabChief = New System.Windows.Forms.TabControl
        Me.MenuStrip1.SuspendLayout()
        Me.tabCBack.SuspendLayout()
        Me.tabCFront.SuspendLayout()
        Me.tabChief.SuspendLayout()
        Me.SuspendLayout()
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1010, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewChiefToolStripMenuItem, Me.SaveChiefToolStripMenuItem, Me.PrintToolStripMenuItem, Me.PrintFrontPageToolStripMenuItem, Me.PrintBackPageToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        'NewChiefToolStripMenuItem
        Me.NewChiefToolStripMenuItem.Name = "NewChiefToolStripMenuItem"
        Me.NewChiefToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.NewChiefToolStripMenuItem.Text = "New Chief Eval"
        'SaveChiefToolStripMenuItem
        Me.SaveChiefToolStripMenuItem.Name = "SaveChiefToolStripMenuItem"
        Me.SaveChiefToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SaveChiefToolStripMenuItem.Text = "Save Chief Eval"
        'PrintToolStripMenuItem
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        'PrintFrontPageToolStripMenuItem
        Me.PrintFrontPageToolStripMenuItem.Name = "PrintFrontPageToolStripMenuItem"
        Me.PrintFrontPageToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PrintFrontPageToolStripMenuItem.Text = "Print Front Page"
        'PrintBackPageToolStripMenuItem
        Me.PrintBackPageToolStripMenuItem.Name = "PrintBackPageToolStripMenuItem"
        Me.PrintBackPageToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PrintBackPageToolStripMenuItem.Text = "Print Back Page"
        'CloseToolStripMenuItem
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        'EditToolStripMenuItem
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        'CutToolStripMenuItem
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        'CopyToolStripMenuItem
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        'PasteToolStripMenuItem
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        'DeleteToolStripMenuItem
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        'ToolsToolStripMenuItem
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutoSummaryToolStripMenuItem, Me.SpellCheckToolStripMenuItem, Me.ValidateReportToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        'AutoSummaryToolStripMenuItem
        Me.AutoSummaryToolStripMenuItem.Enabled = False
        Me.AutoSummaryToolStripMenuItem.Name = "AutoSummaryToolStripMenuItem"
        Me.AutoSummaryToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AutoSummaryToolStripMenuItem.Text = "Auto Summary"
        'SpellCheckToolStripMenuItem
        Me.SpellCheckToolStripMenuItem.Name = "SpellCheckToolStripMenuItem"
        Me.SpellCheckToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SpellCheckToolStripMenuItem.Text = "Spell Check"
        'ValidateReportToolStripMenuItem
        Me.ValidateReportToolStripMenuItem.Name = "ValidateReportToolStripMenuItem"
        Me.ValidateReportToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ValidateReportToolStripMenuItem.Text = "Validate Report"
        'HelpToolStripMenuItem
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SupportToolStripMenuItem, Me.InternetHelpToolStripMenuItem, Me.AboutNavFit98AToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        'SupportToolStripMenuItem
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SupportToolStripMenuItem.Text = "Support"
        'InternetHelpToolStripMenuItem
        Me.InternetHelpToolStripMenuItem.Name = "InternetHelpToolStripMenuItem"
        Me.InternetHelpToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.InternetHelpToolStripMenuItem.Text = "Internet Help"
        'AboutNavFit98AToolStripMenuItem
        Me.AboutNavFit98AToolStripMenuItem.Name = "AboutNavFit98AToolStripMenuItem"
        Me.AboutNavFit98AToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.AboutNavFit98AToolStripMenuItem.Text = "About NavFit98A"
        'tabCBack
        Me.tabCBack.AutoScroll = True
        Me.tabCBack.BackColor = System.Drawing.Color.White
        Me.tabCBack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabCBack.Controls.Add(Me.lblBlock41)
        Me.tabCBack.Controls.Add(Me.Label123)
        Me.tabCBack.Controls.Add(Me.tbCRSInfo)
        Me.tabCBack.Controls.Add(Me.tbCSumGrpAvg)
        Me.tabCBack.Controls.Add(Me.tbCRSAddress)
        Me.tabCBack.Controls.Add(Me.tbCSummaryEP)
        Me.tabCBack.Controls.Add(Me.tbCSummaryMP)
        Me.tabCBack.Controls.Add(Me.tbCSummaryProm)
        Me.tabCBack.Controls.Add(Me.tbCSummaryProg)
        Me.tabCBack.Controls.Add(Me.tbCSummarySP)
        Me.tabCBack.Controls.Add(Me.cbCPromRecEP)
        Me.tabCBack.Controls.Add(Me.cbCPromRecMP)
        Me.tabCBack.Controls.Add(Me.cbCPromRecProm)
        Me.tabCBack.Controls.Add(Me.cbCPromRecProg)
        Me.tabCBack.Controls.Add(Me.cbCPromRecSP)
        Me.tabCBack.Controls.Add(Me.cbCPromRecNOB)
        Me.tabCBack.Controls.Add(Me.tbCComments)
        Me.tabCBack.Controls.Add(Me.Label155)
        Me.tabCBack.Controls.Add(Me.Label154)
        Me.tabCBack.Controls.Add(Me.Label153)
        Me.tabCBack.Controls.Add(Me.Label152)
        Me.tabCBack.Controls.Add(Me.Label151)
        Me.tabCBack.Controls.Add(Me.Label149)
        Me.tabCBack.Controls.Add(Me.Label148)
        Me.tabCBack.Controls.Add(Me.Label144)
        Me.tabCBack.Controls.Add(Me.Label143)
        Me.tabCBack.Controls.Add(Me.Label142)
        Me.tabCBack.Controls.Add(Me.Label141)
        Me.tabCBack.Controls.Add(Me.Label140)
        Me.tabCBack.Controls.Add(Me.Label139)
        Me.tabCBack.Controls.Add(Me.Label138)
        Me.tabCBack.Controls.Add(Me.Label137)
        Me.tabCBack.Controls.Add(Me.Label136)
        Me.tabCBack.Controls.Add(Me.cbCStatementNo)
        Me.tabCBack.Controls.Add(Me.cbCStatementYes)
        Me.tabCBack.Controls.Add(Me.Label135)
        Me.tabCBack.Controls.Add(Me.Label134)
        Me.tabCBack.Controls.Add(Me.Label133)
        Me.tabCBack.Controls.Add(Me.Label132)
        Me.tabCBack.Controls.Add(Me.Label128)
        Me.tabCBack.Controls.Add(Me.Label129)
        Me.tabCBack.Controls.Add(Me.Label127)
        Me.tabCBack.Controls.Add(Me.Label126)
        Me.tabCBack.Controls.Add(Me.Label125)
        Me.tabCBack.Controls.Add(Me.Label124)
        Me.tabCBack.Controls.Add(Me.coCCommentsPitch)
        Me.tabCBack.Controls.Add(Me.Label122)
        Me.tabCBack.Controls.Add(Me.Label121)
        Me.tabCBack.Controls.Add(Me.tbCRecommendB)
        Me.tabCBack.Controls.Add(Me.tbCRecommendA)
        Me.tabCBack.Controls.Add(Me.tbCIndTraitAvg)
        Me.tabCBack.Controls.Add(Me.Label112)
        Me.tabCBack.Controls.Add(Me.Label113)
        Me.tabCBack.Controls.Add(Me.Label114)
        Me.tabCBack.Controls.Add(Me.Label111)
        Me.tabCBack.Controls.Add(Me.Label107)
        Me.tabCBack.Controls.Add(Me.Label110)
        Me.tabCBack.Controls.Add(Me.cbCTeam5)
        Me.tabCBack.Controls.Add(Me.cbCTeam2)
        Me.tabCBack.Controls.Add(Me.cbCTeam4)
        Me.tabCBack.Controls.Add(Me.cbCTeam3)
        Me.tabCBack.Controls.Add(Me.cbCTeam1)
        Me.tabCBack.Controls.Add(Me.Label104)
        Me.tabCBack.Controls.Add(Me.cbCTeamNOB)
        Me.tabCBack.Controls.Add(Me.Label98)
        Me.tabCBack.Controls.Add(Me.Label79)
        Me.tabCBack.Controls.Add(Me.Label80)
        Me.tabCBack.Controls.Add(Me.Label81)
        Me.tabCBack.Controls.Add(Me.Label82)
        Me.tabCBack.Controls.Add(Me.Label83)
        Me.tabCBack.Controls.Add(Me.Label84)
        Me.tabCBack.Controls.Add(Me.Label85)
        Me.tabCBack.Controls.Add(Me.Label86)
        Me.tabCBack.Controls.Add(Me.Label87)
        Me.tabCBack.Controls.Add(Me.Label88)
        Me.tabCBack.Controls.Add(Me.Label69)
        Me.tabCBack.Controls.Add(Me.Label70)
        Me.tabCBack.Controls.Add(Me.Label71)
        Me.tabCBack.Controls.Add(Me.Label72)
        Me.tabCBack.Controls.Add(Me.Label73)
        Me.tabCBack.Controls.Add(Me.Label74)
        Me.tabCBack.Controls.Add(Me.Label75)
        Me.tabCBack.Controls.Add(Me.Label76)
        Me.tabCBack.Controls.Add(Me.Label77)
        Me.tabCBack.Controls.Add(Me.Label78)
        Me.tabCBack.Controls.Add(Me.Label68)
        Me.tabCBack.Controls.Add(Me.Label31)
        Me.tabCBack.Controls.Add(Me.Label21)
        Me.tabCBack.Controls.Add(Me.cbCMIL5)
        Me.tabCBack.Controls.Add(Me.Label26)
        Me.tabCBack.Controls.Add(Me.Label36)
        Me.tabCBack.Controls.Add(Me.cbCMIL2)
        Me.tabCBack.Controls.Add(Me.cbCMIL4)
        Me.tabCBack.Controls.Add(Me.cbCMIL3)
        Me.tabCBack.Controls.Add(Me.cbCMIL1)
        Me.tabCBack.Controls.Add(Me.Label48)
        Me.tabCBack.Controls.Add(Me.cbCMILNOB)
        Me.tabCBack.Controls.Add(Me.Label51)
        Me.tabCBack.Controls.Add(Me.Label54)
        Me.tabCBack.Controls.Add(Me.Label57)
        Me.tabCBack.Controls.Add(Me.Label61)
        Me.tabCBack.Controls.Add(Me.Label3)
        Me.tabCBack.Controls.Add(Me.Label4)
        Me.tabCBack.Controls.Add(Me.Label5)
        Me.tabCBack.Controls.Add(Me.Label6)
        Me.tabCBack.Controls.Add(Me.Label7)
        Me.tabCBack.Controls.Add(Me.Label8)
        Me.tabCBack.Controls.Add(Me.Label9)
        Me.tabCBack.Controls.Add(Me.Label10)
        Me.tabCBack.Controls.Add(Me.Label11)
        Me.tabCBack.Controls.Add(Me.Label12)
        Me.tabCBack.Controls.Add(Me.Label13)
        Me.tabCBack.Controls.Add(Me.Label14)
        Me.tabCBack.Controls.Add(Me.Label15)
        Me.tabCBack.Controls.Add(Me.Label16)
        Me.tabCBack.Controls.Add(Me.tbCRate2)
        Me.tabCBack.Controls.Add(Me.tbCDesig2)
        Me.tabCBack.Controls.Add(Me.tbCName2)
        Me.tabCBack.Controls.Add(Me.tbCSSN2)
        Me.tabCBack.Controls.Add(Me.Label383)
        Me.tabCBack.Controls.Add(Me.Label405)
        Me.tabCBack.Controls.Add(Me.Label406)
        Me.tabCBack.Controls.Add(Me.Label407)
        Me.tabCBack.Controls.Add(Me.Label408)
        Me.tabCBack.Controls.Add(Me.Label409)
        Me.tabCBack.Controls.Add(Me.ShapeContainer2)
        Me.tabCBack.Location = New System.Drawing.Point(4, 22)
        Me.tabCBack.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.tabCBack.Name = "tabCBack"
        Me.tabCBack.Size = New System.Drawing.Size(999, 496)
        Me.tabCBack.TabIndex = 1
        Me.tabCBack.Text = "Back Page"
        'lblBlock41
        Me.lblBlock41.AutoSize = True
        Me.lblBlock41.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlock41.ForeColor = System.Drawing.Color.Red
        Me.lblBlock41.Location = New System.Drawing.Point(442, 675)
        Me.lblBlock41.Name = "lblBlock41"
        Me.lblBlock41.Size = New System.Drawing.Size(391, 15)
        Me.lblBlock41.TabIndex = 409
        Me.lblBlock41.Text = "You are over the 18 Line limit for Block 41. Text over 18 lines will be truncated" & _
            "."
        Me.lblBlock41.Visible = False
        'Label123
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(4, 1433)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(120, 15)
        Me.Label123.TabIndex = 408
        Me.Label123.Text = "Member Trait Average:"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewChiefToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveChiefToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintFrontPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintBackPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpellCheckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ValidateReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutNavFit98AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabCBack As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbCRate2 As System.Windows.Forms.TextBox
    Friend WithEvents tbCDesig2 As System.Windows.Forms.TextBox
    Friend WithEvents tbCName2 As System.Windows.Forms.TextBox
    Friend WithEvents tbCSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape47 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape46 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape45 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape44 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape43 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents tabCFront As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents cbCEO2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents cbCEO5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCEO4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCEO3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCEO1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents cbCEONOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents cbCMis2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents cbCMis5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents cbCMis4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCMis3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCMis1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents cbCMisNOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents cbCProf2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCProf5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCProf4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCProf3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCProf1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents cbCProfNOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents cbCTac2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCLead2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCTac5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCTac4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCTac3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCTac1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents cbCTacNOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents cbCLead5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCLead4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCLead3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents cbCSpecial As System.Windows.Forms.CheckBox
    Friend WithEvents cbCFrocking As System.Windows.Forms.CheckBox
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents cbCDetInd As System.Windows.Forms.CheckBox
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents lblCPeriodic As System.Windows.Forms.Label
    Friend WithEvents cbCPeriodic As System.Windows.Forms.CheckBox
    Friend WithEvents lblCRptType As System.Windows.Forms.Label
    Friend WithEvents lblCDateReported As System.Windows.Forms.Label
    Friend WithEvents coCPromotionStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lblCPromotionStatus As System.Windows.Forms.Label
    Friend WithEvents lblCType2 As System.Windows.Forms.Label
    Friend WithEvents lblCShipStation As System.Windows.Forms.Label
    Friend WithEvents lblCUIC As System.Windows.Forms.Label
    Friend WithEvents cbCATADSW As System.Windows.Forms.CheckBox
    Friend WithEvents cbCInactive As System.Windows.Forms.CheckBox
    Friend WithEvents cbCTAR As System.Windows.Forms.CheckBox
    Friend WithEvents cbCActive As System.Windows.Forms.CheckBox
    Friend WithEvents lblCType1 As System.Windows.Forms.Label
    Friend WithEvents tbCSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblCSSN1 As System.Windows.Forms.Label
    Friend WithEvents lblCDesig1 As System.Windows.Forms.Label
    Friend WithEvents lblCRate1 As System.Windows.Forms.Label
    Friend WithEvents lblCName1 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents lblCRpt1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape42 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape41 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape40 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape39 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape38 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape37 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape36 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape35 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape34 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape33 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape32 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape31 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape30 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape29 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape28 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape27 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape26 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape25 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape24 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape23 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape22 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents tabChief As System.Windows.Forms.TabControl


End Class
