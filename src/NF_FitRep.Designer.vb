<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NF_FitRep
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
        Me.NewFitRepToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFitRepToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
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
        Me.tabFBack = New System.Windows.Forms.TabPage
        Me.lblBlock41 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.tbFRSInfo = New System.Windows.Forms.TextBox
        Me.tbFSumGrpAvg = New System.Windows.Forms.TextBox
        Me.tbFRSAddress = New System.Windows.Forms.TextBox
        Me.tbFSummaryEP = New System.Windows.Forms.TextBox
        Me.tbFSummaryMP = New System.Windows.Forms.TextBox
        Me.tbFSummaryProm = New System.Windows.Forms.TextBox
        Me.tbFSummaryProg = New System.Windows.Forms.TextBox
        Me.tbFSummarySP = New System.Windows.Forms.TextBox
        Me.cbFPromRecEP = New System.Windows.Forms.CheckBox
        Me.cbFPromRecMP = New System.Windows.Forms.CheckBox
        Me.cbFPromRecProm = New System.Windows.Forms.CheckBox
        Me.cbFPromRecProg = New System.Windows.Forms.CheckBox
        Me.cbFPromRecSP = New System.Windows.Forms.CheckBox
        Me.cbFPromRecNOB = New System.Windows.Forms.CheckBox
        Me.tbFComments = New System.Windows.Forms.TextBox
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
        Me.cbFStatementNo = New System.Windows.Forms.CheckBox
        Me.cbFStatementYes = New System.Windows.Forms.CheckBox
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
        Me.coFCommentsPitch = New System.Windows.Forms.ComboBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.tbFRecommendB = New System.Windows.Forms.TextBox
        Me.tbFRecommendA = New System.Windows.Forms.TextBox
        Me.tbFIndTraitAvg = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.cbFLead5 = New System.Windows.Forms.CheckBox
        Me.cbFLead2 = New System.Windows.Forms.CheckBox
        Me.cbFLead4 = New System.Windows.Forms.CheckBox
        Me.cbFLead3 = New System.Windows.Forms.CheckBox
        Me.cbFLead1 = New System.Windows.Forms.CheckBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.cbFLeadNOB = New System.Windows.Forms.CheckBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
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
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.cbFTAC5 = New System.Windows.Forms.CheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.cbFTAC2 = New System.Windows.Forms.CheckBox
        Me.cbFTAC4 = New System.Windows.Forms.CheckBox
        Me.cbFTAC3 = New System.Windows.Forms.CheckBox
        Me.cbFTAC1 = New System.Windows.Forms.CheckBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.cbFTACNOB = New System.Windows.Forms.CheckBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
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
        Me.tbFRate2 = New System.Windows.Forms.TextBox
        Me.tbFDesig2 = New System.Windows.Forms.TextBox
        Me.tbFName2 = New System.Windows.Forms.TextBox
        Me.tbFSSN2 = New System.Windows.Forms.MaskedTextBox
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
        Me.tabFFront = New System.Windows.Forms.TabPage
        Me.lblBlock29 = New System.Windows.Forms.Label
        Me.lblBlock28 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.cbFOpsCdr = New System.Windows.Forms.CheckBox
        Me.coFDateCounseled = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label430 = New System.Windows.Forms.Label
        Me.Label429 = New System.Windows.Forms.Label
        Me.Label428 = New System.Windows.Forms.Label
        Me.Label425 = New System.Windows.Forms.Label
        Me.Label424 = New System.Windows.Forms.Label
        Me.Label423 = New System.Windows.Forms.Label
        Me.Label422 = New System.Windows.Forms.Label
        Me.Label421 = New System.Windows.Forms.Label
        Me.Label420 = New System.Windows.Forms.Label
        Me.Label419 = New System.Windows.Forms.Label
        Me.Label418 = New System.Windows.Forms.Label
        Me.Label417 = New System.Windows.Forms.Label
        Me.Label416 = New System.Windows.Forms.Label
        Me.Label415 = New System.Windows.Forms.Label
        Me.Label414 = New System.Windows.Forms.Label
        Me.Label413 = New System.Windows.Forms.Label
        Me.Label412 = New System.Windows.Forms.Label
        Me.Label411 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.cbFMIS2 = New System.Windows.Forms.CheckBox
        Me.Label234 = New System.Windows.Forms.Label
        Me.cbFMIS5 = New System.Windows.Forms.CheckBox
        Me.Label235 = New System.Windows.Forms.Label
        Me.cbFMIS4 = New System.Windows.Forms.CheckBox
        Me.Label236 = New System.Windows.Forms.Label
        Me.cbFMIS3 = New System.Windows.Forms.CheckBox
        Me.Label237 = New System.Windows.Forms.Label
        Me.cbFMIS1 = New System.Windows.Forms.CheckBox
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.cbFMISNOB = New System.Windows.Forms.CheckBox
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.cbFTeam2 = New System.Windows.Forms.CheckBox
        Me.Label256 = New System.Windows.Forms.Label
        Me.cbFTeam5 = New System.Windows.Forms.CheckBox
        Me.Label257 = New System.Windows.Forms.Label
        Me.cbFTeam4 = New System.Windows.Forms.CheckBox
        Me.Label258 = New System.Windows.Forms.Label
        Me.cbFTeam3 = New System.Windows.Forms.CheckBox
        Me.Label259 = New System.Windows.Forms.Label
        Me.cbFTeam1 = New System.Windows.Forms.CheckBox
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.cbFTeamNOB = New System.Windows.Forms.CheckBox
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.cbFMIL2 = New System.Windows.Forms.CheckBox
        Me.cbFMIL5 = New System.Windows.Forms.CheckBox
        Me.cbFMIL4 = New System.Windows.Forms.CheckBox
        Me.cbFMIL3 = New System.Windows.Forms.CheckBox
        Me.cbFMIL1 = New System.Windows.Forms.CheckBox
        Me.Label278 = New System.Windows.Forms.Label
        Me.cbFMILNOB = New System.Windows.Forms.CheckBox
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.cbFEO2 = New System.Windows.Forms.CheckBox
        Me.cbFProf2 = New System.Windows.Forms.CheckBox
        Me.cbFEO5 = New System.Windows.Forms.CheckBox
        Me.cbFEO4 = New System.Windows.Forms.CheckBox
        Me.cbFEO3 = New System.Windows.Forms.CheckBox
        Me.cbFEO1 = New System.Windows.Forms.CheckBox
        Me.Label292 = New System.Windows.Forms.Label
        Me.cbFEONOB = New System.Windows.Forms.CheckBox
        Me.Label297 = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.cbFProf5 = New System.Windows.Forms.CheckBox
        Me.cbFProf4 = New System.Windows.Forms.CheckBox
        Me.cbFProf3 = New System.Windows.Forms.CheckBox
        Me.cbFProf1 = New System.Windows.Forms.CheckBox
        Me.Label314 = New System.Windows.Forms.Label
        Me.cbFProfNOB = New System.Windows.Forms.CheckBox
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.Label320 = New System.Windows.Forms.Label
        Me.Label321 = New System.Windows.Forms.Label
        Me.Label322 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.Label324 = New System.Windows.Forms.Label
        Me.Label325 = New System.Windows.Forms.Label
        Me.Label326 = New System.Windows.Forms.Label
        Me.Label327 = New System.Windows.Forms.Label
        Me.Label329 = New System.Windows.Forms.Label
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label331 = New System.Windows.Forms.Label
        Me.Label332 = New System.Windows.Forms.Label
        Me.Label333 = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.Label336 = New System.Windows.Forms.Label
        Me.Label337 = New System.Windows.Forms.Label
        Me.Label338 = New System.Windows.Forms.Label
        Me.Label339 = New System.Windows.Forms.Label
        Me.Label340 = New System.Windows.Forms.Label
        Me.Label341 = New System.Windows.Forms.Label
        Me.Label342 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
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
        Me.tbFCounselor = New System.Windows.Forms.TextBox
        Me.tbFPrimaryDuty = New System.Windows.Forms.TextBox
        Me.tbFDuties = New System.Windows.Forms.TextBox
        Me.tbFRSUIC = New System.Windows.Forms.TextBox
        Me.tbFRSTitle = New System.Windows.Forms.TextBox
        Me.tbFRSDesig = New System.Windows.Forms.TextBox
        Me.tbFRSGrade = New System.Windows.Forms.TextBox
        Me.tbFReportingSenior = New System.Windows.Forms.TextBox
        Me.tbFPhysicalReadiness = New System.Windows.Forms.TextBox
        Me.tbFShipStation = New System.Windows.Forms.TextBox
        Me.tbFRate1 = New System.Windows.Forms.TextBox
        Me.tbFDesig1 = New System.Windows.Forms.TextBox
        Me.tbFUIC = New System.Windows.Forms.TextBox
        Me.tbFName1 = New System.Windows.Forms.TextBox
        Me.tbFAchievements = New System.Windows.Forms.TextBox
        Me.Label362 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.tbFRSSSN = New System.Windows.Forms.MaskedTextBox
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label369 = New System.Windows.Forms.Label
        Me.Label370 = New System.Windows.Forms.Label
        Me.Label371 = New System.Windows.Forms.Label
        Me.Label372 = New System.Windows.Forms.Label
        Me.Label373 = New System.Windows.Forms.Label
        Me.coFBilletSubcat = New System.Windows.Forms.ComboBox
        Me.Label374 = New System.Windows.Forms.Label
        Me.Label375 = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.cbFConcurrent = New System.Windows.Forms.CheckBox
        Me.Label377 = New System.Windows.Forms.Label
        Me.cbFRegular = New System.Windows.Forms.CheckBox
        Me.Label378 = New System.Windows.Forms.Label
        Me.cbFNOB = New System.Windows.Forms.CheckBox
        Me.Label379 = New System.Windows.Forms.Label
        Me.Label380 = New System.Windows.Forms.Label
        Me.dteFToDate = New System.Windows.Forms.DateTimePicker
        Me.dteFFromDate = New System.Windows.Forms.DateTimePicker
        Me.Label381 = New System.Windows.Forms.Label
        Me.Label382 = New System.Windows.Forms.Label
        Me.Label384 = New System.Windows.Forms.Label
        Me.cbFSpecial = New System.Windows.Forms.CheckBox
        Me.cbFFrocking = New System.Windows.Forms.CheckBox
        Me.Label385 = New System.Windows.Forms.Label
        Me.Label386 = New System.Windows.Forms.Label
        Me.Label387 = New System.Windows.Forms.Label
        Me.cbFDetInd = New System.Windows.Forms.CheckBox
        Me.Label388 = New System.Windows.Forms.Label
        Me.Label389 = New System.Windows.Forms.Label
        Me.Label390 = New System.Windows.Forms.Label
        Me.lblFPeriodic = New System.Windows.Forms.Label
        Me.cbFPeriodic = New System.Windows.Forms.CheckBox
        Me.lblFRptType = New System.Windows.Forms.Label
        Me.dteFDateReported = New System.Windows.Forms.DateTimePicker
        Me.lblFDateReported = New System.Windows.Forms.Label
        Me.coFPromotionStatus = New System.Windows.Forms.ComboBox
        Me.lblFPromotionStatus = New System.Windows.Forms.Label
        Me.lblFType2 = New System.Windows.Forms.Label
        Me.lblFShipStation = New System.Windows.Forms.Label
        Me.lblFUIC = New System.Windows.Forms.Label
        Me.cbFATADSW = New System.Windows.Forms.CheckBox
        Me.cbFInactive = New System.Windows.Forms.CheckBox
        Me.cbFTAR = New System.Windows.Forms.CheckBox
        Me.cbFActive = New System.Windows.Forms.CheckBox
        Me.lblFType1 = New System.Windows.Forms.Label
        Me.tbFSSN1 = New System.Windows.Forms.MaskedTextBox
        Me.lblFSSN1 = New System.Windows.Forms.Label
        Me.lblFDesig1 = New System.Windows.Forms.Label
        Me.lblFRate1 = New System.Windows.Forms.Label
        Me.lblFName1 = New System.Windows.Forms.Label
        Me.Label403 = New System.Windows.Forms.Label
        Me.lblFRpt1 = New System.Windows.Forms.Label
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
        Me.tabFitRep = New System.Windows.Forms.TabControl
        Me.MenuStrip1.SuspendLayout()
        Me.tabFBack.SuspendLayout()
        Me.tabFFront.SuspendLayout()
        Me.tabFitRep.SuspendLayout()
        Me.SuspendLayout()
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1010, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewFitRepToolStripMenuItem, Me.SaveFitRepToolStripMenuItem, Me.PrintToolStripMenuItem, Me.PrintFrontPageToolStripMenuItem, Me.PrintBackPageToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        'NewFitRepToolStripMenuItem
        Me.NewFitRepToolStripMenuItem.Name = "NewFitRepToolStripMenuItem"
        Me.NewFitRepToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.NewFitRepToolStripMenuItem.Text = "New FitRep"
        'SaveFitRepToolStripMenuItem
        Me.SaveFitRepToolStripMenuItem.Name = "SaveFitRepToolStripMenuItem"
        Me.SaveFitRepToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SaveFitRepToolStripMenuItem.Text = "Save FitRep"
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
        'tabFBack
        Me.tabFBack.AutoScroll = True
        Me.tabFBack.BackColor = System.Drawing.Color.White
        Me.tabFBack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabFBack.Controls.Add(Me.lblBlock41)
        Me.tabFBack.Controls.Add(Me.Label123)
        Me.tabFBack.Controls.Add(Me.Label186)
        Me.tabFBack.Controls.Add(Me.Label187)
        Me.tabFBack.Controls.Add(Me.Label188)
        Me.tabFBack.Controls.Add(Me.Label189)
        Me.tabFBack.Controls.Add(Me.Label183)
        Me.tabFBack.Controls.Add(Me.Label184)
        Me.tabFBack.Controls.Add(Me.Label118)
        Me.tabFBack.Controls.Add(Me.Label119)
        Me.tabFBack.Controls.Add(Me.Label120)
        Me.tabFBack.Controls.Add(Me.Label181)
        Me.tabFBack.Controls.Add(Me.Label182)
        Me.tabFBack.Controls.Add(Me.Label117)
        Me.tabFBack.Controls.Add(Me.Label115)
        Me.tabFBack.Controls.Add(Me.Label116)
        Me.tabFBack.Controls.Add(Me.tbFRSInfo)
        Me.tabFBack.Controls.Add(Me.tbFSumGrpAvg)
        Me.tabFBack.Controls.Add(Me.tbFRSAddress)
        Me.tabFBack.Controls.Add(Me.tbFSummaryEP)
        Me.tabFBack.Controls.Add(Me.tbFSummaryMP)
        Me.tabFBack.Controls.Add(Me.tbFSummaryProm)
        Me.tabFBack.Controls.Add(Me.tbFSummaryProg)
        Me.tabFBack.Controls.Add(Me.tbFSummarySP)
        Me.tabFBack.Controls.Add(Me.cbFPromRecEP)
        Me.tabFBack.Controls.Add(Me.cbFPromRecMP)
        Me.tabFBack.Controls.Add(Me.cbFPromRecProm)
        Me.tabFBack.Controls.Add(Me.cbFPromRecProg)
        Me.tabFBack.Controls.Add(Me.cbFPromRecSP)
        Me.tabFBack.Controls.Add(Me.cbFPromRecNOB)
        Me.tabFBack.Controls.Add(Me.tbFComments)
        Me.tabFBack.Controls.Add(Me.Label155)
        Me.tabFBack.Controls.Add(Me.Label154)
        Me.tabFBack.Controls.Add(Me.Label153)
        Me.tabFBack.Controls.Add(Me.Label152)
        Me.tabFBack.Controls.Add(Me.Label151)
        Me.tabFBack.Controls.Add(Me.Label149)
        Me.tabFBack.Controls.Add(Me.Label148)
        Me.tabFBack.Controls.Add(Me.Label144)
        Me.tabFBack.Controls.Add(Me.Label143)
        Me.tabFBack.Controls.Add(Me.Label142)
        Me.tabFBack.Controls.Add(Me.Label141)
        Me.tabFBack.Controls.Add(Me.Label140)
        Me.tabFBack.Controls.Add(Me.Label139)
        Me.tabFBack.Controls.Add(Me.Label138)
        Me.tabFBack.Controls.Add(Me.Label137)
        Me.tabFBack.Controls.Add(Me.Label136)
        Me.tabFBack.Controls.Add(Me.cbFStatementNo)
        Me.tabFBack.Controls.Add(Me.cbFStatementYes)
        Me.tabFBack.Controls.Add(Me.Label135)
        Me.tabFBack.Controls.Add(Me.Label134)
        Me.tabFBack.Controls.Add(Me.Label133)
        Me.tabFBack.Controls.Add(Me.Label132)
        Me.tabFBack.Controls.Add(Me.Label128)
        Me.tabFBack.Controls.Add(Me.Label129)
        Me.tabFBack.Controls.Add(Me.Label127)
        Me.tabFBack.Controls.Add(Me.Label126)
        Me.tabFBack.Controls.Add(Me.Label125)
        Me.tabFBack.Controls.Add(Me.Label124)
        Me.tabFBack.Controls.Add(Me.coFCommentsPitch)
        Me.tabFBack.Controls.Add(Me.Label122)
        Me.tabFBack.Controls.Add(Me.Label121)
        Me.tabFBack.Controls.Add(Me.tbFRecommendB)
        Me.tabFBack.Controls.Add(Me.tbFRecommendA)
        Me.tabFBack.Controls.Add(Me.tbFIndTraitAvg)
        Me.tabFBack.Controls.Add(Me.Label112)
        Me.tabFBack.Controls.Add(Me.Label113)
        Me.tabFBack.Controls.Add(Me.Label114)
        Me.tabFBack.Controls.Add(Me.Label111)
        Me.tabFBack.Controls.Add(Me.Label105)
        Me.tabFBack.Controls.Add(Me.Label106)
        Me.tabFBack.Controls.Add(Me.Label107)
        Me.tabFBack.Controls.Add(Me.Label108)
        Me.tabFBack.Controls.Add(Me.Label109)
        Me.tabFBack.Controls.Add(Me.Label110)
        Me.tabFBack.Controls.Add(Me.cbFLead5)
        Me.tabFBack.Controls.Add(Me.cbFLead2)
        Me.tabFBack.Controls.Add(Me.cbFLead4)
        Me.tabFBack.Controls.Add(Me.cbFLead3)
        Me.tabFBack.Controls.Add(Me.cbFLead1)
        Me.tabFBack.Controls.Add(Me.Label104)
        Me.tabFBack.Controls.Add(Me.cbFLeadNOB)
        Me.tabFBack.Controls.Add(Me.Label99)
        Me.tabFBack.Controls.Add(Me.Label100)
        Me.tabFBack.Controls.Add(Me.Label101)
        Me.tabFBack.Controls.Add(Me.Label102)
        Me.tabFBack.Controls.Add(Me.Label103)
        Me.tabFBack.Controls.Add(Me.Label89)
        Me.tabFBack.Controls.Add(Me.Label90)
        Me.tabFBack.Controls.Add(Me.Label91)
        Me.tabFBack.Controls.Add(Me.Label92)
        Me.tabFBack.Controls.Add(Me.Label93)
        Me.tabFBack.Controls.Add(Me.Label94)
        Me.tabFBack.Controls.Add(Me.Label95)
        Me.tabFBack.Controls.Add(Me.Label96)
        Me.tabFBack.Controls.Add(Me.Label97)
        Me.tabFBack.Controls.Add(Me.Label98)
        Me.tabFBack.Controls.Add(Me.Label79)
        Me.tabFBack.Controls.Add(Me.Label80)
        Me.tabFBack.Controls.Add(Me.Label81)
        Me.tabFBack.Controls.Add(Me.Label82)
        Me.tabFBack.Controls.Add(Me.Label83)
        Me.tabFBack.Controls.Add(Me.Label84)
        Me.tabFBack.Controls.Add(Me.Label85)
        Me.tabFBack.Controls.Add(Me.Label86)
        Me.tabFBack.Controls.Add(Me.Label87)
        Me.tabFBack.Controls.Add(Me.Label88)
        Me.tabFBack.Controls.Add(Me.Label69)
        Me.tabFBack.Controls.Add(Me.Label70)
        Me.tabFBack.Controls.Add(Me.Label71)
        Me.tabFBack.Controls.Add(Me.Label72)
        Me.tabFBack.Controls.Add(Me.Label73)
        Me.tabFBack.Controls.Add(Me.Label74)
        Me.tabFBack.Controls.Add(Me.Label75)
        Me.tabFBack.Controls.Add(Me.Label76)
        Me.tabFBack.Controls.Add(Me.Label77)
        Me.tabFBack.Controls.Add(Me.Label78)
        Me.tabFBack.Controls.Add(Me.Label44)
        Me.tabFBack.Controls.Add(Me.Label45)
        Me.tabFBack.Controls.Add(Me.Label46)
        Me.tabFBack.Controls.Add(Me.Label62)
        Me.tabFBack.Controls.Add(Me.Label63)
        Me.tabFBack.Controls.Add(Me.Label64)
        Me.tabFBack.Controls.Add(Me.Label65)
        Me.tabFBack.Controls.Add(Me.Label66)
        Me.tabFBack.Controls.Add(Me.Label67)
        Me.tabFBack.Controls.Add(Me.Label68)
        Me.tabFBack.Controls.Add(Me.Label37)
        Me.tabFBack.Controls.Add(Me.Label38)
        Me.tabFBack.Controls.Add(Me.Label39)
        Me.tabFBack.Controls.Add(Me.Label40)
        Me.tabFBack.Controls.Add(Me.Label41)
        Me.tabFBack.Controls.Add(Me.Label27)
        Me.tabFBack.Controls.Add(Me.Label28)
        Me.tabFBack.Controls.Add(Me.Label29)
        Me.tabFBack.Controls.Add(Me.Label30)
        Me.tabFBack.Controls.Add(Me.Label31)
        Me.tabFBack.Controls.Add(Me.Label17)
        Me.tabFBack.Controls.Add(Me.Label18)
        Me.tabFBack.Controls.Add(Me.Label19)
        Me.tabFBack.Controls.Add(Me.Label20)
        Me.tabFBack.Controls.Add(Me.Label21)
        Me.tabFBack.Controls.Add(Me.cbFTAC5)
        Me.tabFBack.Controls.Add(Me.Label22)
        Me.tabFBack.Controls.Add(Me.Label23)
        Me.tabFBack.Controls.Add(Me.Label24)
        Me.tabFBack.Controls.Add(Me.Label25)
        Me.tabFBack.Controls.Add(Me.Label26)
        Me.tabFBack.Controls.Add(Me.Label32)
        Me.tabFBack.Controls.Add(Me.Label33)
        Me.tabFBack.Controls.Add(Me.Label34)
        Me.tabFBack.Controls.Add(Me.Label35)
        Me.tabFBack.Controls.Add(Me.Label36)
        Me.tabFBack.Controls.Add(Me.Label42)
        Me.tabFBack.Controls.Add(Me.Label43)
        Me.tabFBack.Controls.Add(Me.Label47)
        Me.tabFBack.Controls.Add(Me.cbFTAC2)
        Me.tabFBack.Controls.Add(Me.cbFTAC4)
        Me.tabFBack.Controls.Add(Me.cbFTAC3)
        Me.tabFBack.Controls.Add(Me.cbFTAC1)
        Me.tabFBack.Controls.Add(Me.Label48)
        Me.tabFBack.Controls.Add(Me.cbFTACNOB)
        Me.tabFBack.Controls.Add(Me.Label49)
        Me.tabFBack.Controls.Add(Me.Label50)
        Me.tabFBack.Controls.Add(Me.Label51)
        Me.tabFBack.Controls.Add(Me.Label52)
        Me.tabFBack.Controls.Add(Me.Label53)
        Me.tabFBack.Controls.Add(Me.Label54)
        Me.tabFBack.Controls.Add(Me.Label55)
        Me.tabFBack.Controls.Add(Me.Label56)
        Me.tabFBack.Controls.Add(Me.Label57)
        Me.tabFBack.Controls.Add(Me.Label58)
        Me.tabFBack.Controls.Add(Me.Label59)
        Me.tabFBack.Controls.Add(Me.Label60)
        Me.tabFBack.Controls.Add(Me.Label61)
        Me.tabFBack.Controls.Add(Me.Label3)
        Me.tabFBack.Controls.Add(Me.Label4)
        Me.tabFBack.Controls.Add(Me.Label5)
        Me.tabFBack.Controls.Add(Me.Label6)
        Me.tabFBack.Controls.Add(Me.Label7)
        Me.tabFBack.Controls.Add(Me.Label8)
        Me.tabFBack.Controls.Add(Me.Label9)
        Me.tabFBack.Controls.Add(Me.Label10)
        Me.tabFBack.Controls.Add(Me.Label11)
        Me.tabFBack.Controls.Add(Me.Label12)
        Me.tabFBack.Controls.Add(Me.Label13)
        Me.tabFBack.Controls.Add(Me.Label14)
        Me.tabFBack.Controls.Add(Me.Label15)
        Me.tabFBack.Controls.Add(Me.Label16)
        Me.tabFBack.Controls.Add(Me.tbFRate2)
        Me.tabFBack.Controls.Add(Me.tbFDesig2)
        Me.tabFBack.Controls.Add(Me.tbFName2)
        Me.tabFBack.Controls.Add(Me.tbFSSN2)
        Me.tabFBack.Controls.Add(Me.Label383)
        Me.tabFBack.Controls.Add(Me.Label405)
        Me.tabFBack.Controls.Add(Me.Label406)
        Me.tabFBack.Controls.Add(Me.Label407)
        Me.tabFBack.Controls.Add(Me.Label408)
        Me.tabFBack.Controls.Add(Me.Label409)
        Me.tabFBack.Controls.Add(Me.ShapeContainer2)
        Me.tabFBack.Location = New System.Drawing.Point(4, 22)
        Me.tabFBack.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.tabFBack.Name = "tabFBack"
        Me.tabFBack.Size = New System.Drawing.Size(999, 496)
        Me.tabFBack.TabIndex = 1
        Me.tabFBack.Text = "Back Page"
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
        'Label186
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(715, 498)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(127, 15)
        Me.Label186.TabIndex = 407
        Me.Label186.Text = "  others of same rank and"
        'Label187
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(715, 512)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(66, 15)
        Me.Label187.TabIndex = 406
        Me.Label187.Text = "  experience."
        'Label188
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(715, 484)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(173, 15)
        Me.Label188.TabIndex = 405
        Me.Label188.Text = "- Warfare skills in specialty exceed"
        'Label189
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(715, 470)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(97, 15)
        Me.Label189.TabIndex = 404
        Me.Label189.Text = "  and employment."
        'Label183
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(413, 501)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(183, 15)
        Me.Label183.TabIndex = 403
        Me.Label183.Text = "  others of same rank and experience."
        'Label184
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(413, 487)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(180, 15)
        Me.Label184.TabIndex = 402
        Me.Label184.Text = "- Warfare skills in specialty equal to"
        'Label118
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(135, 529)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(66, 15)
        Me.Label118.TabIndex = 401
        Me.Label118.Text = "  experience."
        'Label119
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(135, 501)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(154, 15)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewFitRepToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFitRepToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents tabFBack As System.Windows.Forms.TabPage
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
    Friend WithEvents tbFRate2 As System.Windows.Forms.TextBox
    Friend WithEvents tbFDesig2 As System.Windows.Forms.TextBox
    Friend WithEvents tbFName2 As System.Windows.Forms.TextBox
    Friend WithEvents tbFSSN2 As System.Windows.Forms.MaskedTextBox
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
    Friend WithEvents tabFFront As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label425 As System.Windows.Forms.Label
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents cbFMIS2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents cbFMIS5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents cbFMIS4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents cbFMIS3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents cbFMIS1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents cbFMISNOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents cbFTeam2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents cbFTeam5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents cbFTeam4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents cbFTeam3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents cbFTeam1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents cbFTeamNOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents cbFMIL2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFMIL5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFMIL4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFMIL3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFMIL1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents cbFMILNOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents cbFEO2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFProf2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFEO5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFEO4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFEO3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFEO1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents cbFEONOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents cbFProf5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFProf4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFProf3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents cbFSpecial As System.Windows.Forms.CheckBox
    Friend WithEvents cbFFrocking As System.Windows.Forms.CheckBox
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents cbFDetInd As System.Windows.Forms.CheckBox
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents lblFPeriodic As System.Windows.Forms.Label
    Friend WithEvents cbFPeriodic As System.Windows.Forms.CheckBox
    Friend WithEvents lblFRptType As System.Windows.Forms.Label
    Friend WithEvents lblFDateReported As System.Windows.Forms.Label
    Friend WithEvents coFPromotionStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lblFPromotionStatus As System.Windows.Forms.Label
    Friend WithEvents lblFType2 As System.Windows.Forms.Label
    Friend WithEvents lblFShipStation As System.Windows.Forms.Label
    Friend WithEvents lblFUIC As System.Windows.Forms.Label
    Friend WithEvents cbFATADSW As System.Windows.Forms.CheckBox
    Friend WithEvents cbFInactive As System.Windows.Forms.CheckBox
    Friend WithEvents cbFTAR As System.Windows.Forms.CheckBox
    Friend WithEvents cbFActive As System.Windows.Forms.CheckBox
    Friend WithEvents lblFType1 As System.Windows.Forms.Label
    Friend WithEvents tbFSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblFSSN1 As System.Windows.Forms.Label
    Friend WithEvents lblFDesig1 As System.Windows.Forms.Label
    Friend WithEvents lblFRate1 As System.Windows.Forms.Label
    Friend WithEvents lblFName1 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents lblFRpt1 As System.Windows.Forms.Label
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
    Friend WithEvents tabFitRep As System.Windows.Forms.TabControl


End Class
