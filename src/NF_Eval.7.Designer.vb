Partial Class NF_Eval
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewEvaluationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveEvaluationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintFrontPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintBackPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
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
        Me.tabEBack = New System.Windows.Forms.TabPage
        Me.lblBlock43 = New System.Windows.Forms.Label
        Me.lblBlock44 = New System.Windows.Forms.Label
        Me.tbERSInfo = New System.Windows.Forms.TextBox
        Me.tbESumGrpAvg = New System.Windows.Forms.TextBox
        Me.dteESeniorRaterDate = New System.Windows.Forms.DateTimePicker
        Me.tbESeniorRater = New System.Windows.Forms.TextBox
        Me.tbERSAddress = New System.Windows.Forms.TextBox
        Me.tbESummaryEP = New System.Windows.Forms.TextBox
        Me.tbESummaryMP = New System.Windows.Forms.TextBox
        Me.tbESummaryProm = New System.Windows.Forms.TextBox
        Me.tbESummaryProg = New System.Windows.Forms.TextBox
        Me.tbESummarySP = New System.Windows.Forms.TextBox
        Me.cbEPromRecEP = New System.Windows.Forms.CheckBox
        Me.cbEPromRecMP = New System.Windows.Forms.CheckBox
        Me.cbEPromRecProm = New System.Windows.Forms.CheckBox
        Me.cbEPromRecProg = New System.Windows.Forms.CheckBox
        Me.cbEPromRecSP = New System.Windows.Forms.CheckBox
        Me.cbEPromRecNOB = New System.Windows.Forms.CheckBox
        Me.tbEQualifications = New System.Windows.Forms.TextBox
        Me.tbEComments = New System.Windows.Forms.TextBox
        Me.dteERaterDate = New System.Windows.Forms.DateTimePicker
        Me.tbERater = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.cbERetentionNo = New System.Windows.Forms.CheckBox
        Me.cbERetentionYes = New System.Windows.Forms.CheckBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.cbEStatementNo = New System.Windows.Forms.CheckBox
        Me.cbEStatementYes = New System.Windows.Forms.CheckBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.coECommentsPitch = New System.Windows.Forms.ComboBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.tbERecommendB = New System.Windows.Forms.TextBox
        Me.tbERecommendA = New System.Windows.Forms.TextBox
        Me.tbEIndTraitAvg = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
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
        Me.cbELead5 = New System.Windows.Forms.CheckBox
        Me.cbELead2 = New System.Windows.Forms.CheckBox
        Me.cbELead4 = New System.Windows.Forms.CheckBox
        Me.cbELead3 = New System.Windows.Forms.CheckBox
        Me.cbELead1 = New System.Windows.Forms.CheckBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.cbELeadNOB = New System.Windows.Forms.CheckBox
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
        Me.cbETeam5 = New System.Windows.Forms.CheckBox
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
        Me.cbETeam2 = New System.Windows.Forms.CheckBox
        Me.cbETeam4 = New System.Windows.Forms.CheckBox
        Me.cbETeam3 = New System.Windows.Forms.CheckBox
        Me.cbETeam1 = New System.Windows.Forms.CheckBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.cbETeamNOB = New System.Windows.Forms.CheckBox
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
        Me.tbERate2 = New System.Windows.Forms.TextBox
        Me.tbEDesig2 = New System.Windows.Forms.TextBox
        Me.tbEName2 = New System.Windows.Forms.TextBox
        Me.tbESSN2 = New System.Windows.Forms.MaskedTextBox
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
        Me.LineShape55 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape54 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape53 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape52 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape51 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape50 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape49 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape48 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape47 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape46 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape45 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape44 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape43 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.tabEFront = New System.Windows.Forms.TabPage
        Me.lblBlock29 = New System.Windows.Forms.Label
        Me.lblBlock28 = New System.Windows.Forms.Label
        Me.coEDateCounseled = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label430 = New System.Windows.Forms.Label
        Me.Label429 = New System.Windows.Forms.Label
        Me.Label428 = New System.Windows.Forms.Label
        Me.Label427 = New System.Windows.Forms.Label
        Me.Label426 = New System.Windows.Forms.Label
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
        Me.Label233 = New System.Windows.Forms.Label
        Me.cbEPA2 = New System.Windows.Forms.CheckBox
        Me.Label234 = New System.Windows.Forms.Label
        Me.cbEPA5 = New System.Windows.Forms.CheckBox
        Me.Label235 = New System.Windows.Forms.Label
        Me.cbEPA4 = New System.Windows.Forms.CheckBox
        Me.Label236 = New System.Windows.Forms.Label
        Me.cbEPA3 = New System.Windows.Forms.CheckBox
        Me.Label237 = New System.Windows.Forms.Label
        Me.cbEPA1 = New System.Windows.Forms.CheckBox
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.cbEPANOB = New System.Windows.Forms.CheckBox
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
        Me.cbEMil2 = New System.Windows.Forms.CheckBox
        Me.Label256 = New System.Windows.Forms.Label
        Me.cbEMil5 = New System.Windows.Forms.CheckBox
        Me.Label257 = New System.Windows.Forms.Label
        Me.cbEMil4 = New System.Windows.Forms.CheckBox
        Me.Label258 = New System.Windows.Forms.Label
        Me.cbEMil3 = New System.Windows.Forms.CheckBox
        Me.Label259 = New System.Windows.Forms.Label
        Me.cbEMil1 = New System.Windows.Forms.CheckBox
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.cbEMilNOB = New System.Windows.Forms.CheckBox
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.cbEEO2 = New System.Windows.Forms.CheckBox
        Me.cbEEO5 = New System.Windows.Forms.CheckBox
        Me.cbEEO4 = New System.Windows.Forms.CheckBox
        Me.cbEEO3 = New System.Windows.Forms.CheckBox
        Me.cbEEO1 = New System.Windows.Forms.CheckBox
        Me.Label278 = New System.Windows.Forms.Label
        Me.cbEEONOB = New System.Windows.Forms.CheckBox
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.Label290 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.cbEQual2 = New System.Windows.Forms.CheckBox
        Me.cbEProf2 = New System.Windows.Forms.CheckBox
        Me.cbEQual5 = New System.Windows.Forms.CheckBox
        Me.cbEQual4 = New System.Windows.Forms.CheckBox
        Me.cbEQual3 = New System.Windows.Forms.CheckBox
        Me.cbEQual1 = New System.Windows.Forms.CheckBox
        Me.Label292 = New System.Windows.Forms.Label
        Me.cbEQualNOB = New System.Windows.Forms.CheckBox
        Me.Label293 = New System.Windows.Forms.Label
        Me.Label294 = New System.Windows.Forms.Label
        Me.Label295 = New System.Windows.Forms.Label
        Me.Label296 = New System.Windows.Forms.Label
        Me.Label297 = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.Label300 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.cbEProf5 = New System.Windows.Forms.CheckBox
        Me.cbEProf4 = New System.Windows.Forms.CheckBox
        Me.cbEProf3 = New System.Windows.Forms.CheckBox
        Me.cbEProf1 = New System.Windows.Forms.CheckBox
        Me.Label314 = New System.Windows.Forms.Label
        Me.cbEProfNOB = New System.Windows.Forms.CheckBox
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
        Me.Label328 = New System.Windows.Forms.Label
        Me.Label329 = New System.Windows.Forms.Label
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label331 = New System.Windows.Forms.Label
        Me.Label332 = New System.Windows.Forms.Label
        Me.Label333 = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.Label335 = New System.Windows.Forms.Label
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
        Me.tbECounselor = New System.Windows.Forms.TextBox
        Me.tbEPrimaryDuty = New System.Windows.Forms.TextBox
        Me.tbEDuties = New System.Windows.Forms.TextBox
        Me.tbERSUIC = New System.Windows.Forms.TextBox
        Me.tbERSTitle = New System.Windows.Forms.TextBox
        Me.tbERSDesig = New System.Windows.Forms.TextBox
        Me.tbERSGrade = New System.Windows.Forms.TextBox
        Me.tbEReportingSenior = New System.Windows.Forms.TextBox
        Me.tbEPhysicalReadiness = New System.Windows.Forms.TextBox
        Me.tbEShipStation = New System.Windows.Forms.TextBox
        Me.tbERate1 = New System.Windows.Forms.TextBox
        Me.tbEDesig1 = New System.Windows.Forms.TextBox
        Me.tbEUIC = New System.Windows.Forms.TextBox
        Me.tbEName1 = New System.Windows.Forms.TextBox
        Me.tbEAchievements = New System.Windows.Forms.TextBox
        Me.Label362 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.tbERSSSN = New System.Windows.Forms.MaskedTextBox
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label369 = New System.Windows.Forms.Label
        Me.Label370 = New System.Windows.Forms.Label
        Me.Label371 = New System.Windows.Forms.Label
        Me.Label372 = New System.Windows.Forms.Label
        Me.Label373 = New System.Windows.Forms.Label
        Me.coEBilletSubcat = New System.Windows.Forms.ComboBox
        Me.Label374 = New System.Windows.Forms.Label
        Me.Label375 = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.cbEConcurrent = New System.Windows.Forms.CheckBox
        Me.Label377 = New System.Windows.Forms.Label
        Me.cbERegular = New System.Windows.Forms.CheckBox
        Me.Label378 = New System.Windows.Forms.Label
        Me.cbENOB = New System.Windows.Forms.CheckBox
        Me.Label379 = New System.Windows.Forms.Label
        Me.Label380 = New System.Windows.Forms.Label
        Me.dteEToDate = New System.Windows.Forms.DateTimePicker
        Me.dteEFromDate = New System.Windows.Forms.DateTimePicker
        Me.Label381 = New System.Windows.Forms.Label
        Me.Label382 = New System.Windows.Forms.Label
        Me.Label384 = New System.Windows.Forms.Label
        Me.cbESpecial = New System.Windows.Forms.CheckBox
        Me.cbEFrocking = New System.Windows.Forms.CheckBox
        Me.Label385 = New System.Windows.Forms.Label
        Me.Label386 = New System.Windows.Forms.Label
        Me.Label387 = New System.Windows.Forms.Label
        Me.cbEDetInd = New System.Windows.Forms.CheckBox
        Me.Label388 = New System.Windows.Forms.Label
        Me.Label389 = New System.Windows.Forms.Label
        Me.Label390 = New System.Windows.Forms.Label
        Me.lblEPeriodic = New System.Windows.Forms.Label
        Me.cbEPeriodic = New System.Windows.Forms.CheckBox
        Me.lblERptType = New System.Windows.Forms.Label
        Me.dteEDateReported = New System.Windows.Forms.DateTimePicker
        Me.lblEDateReported = New System.Windows.Forms.Label
        Me.coEPromotionStatus = New System.Windows.Forms.ComboBox
        Me.lblEPromotionStatus = New System.Windows.Forms.Label
        Me.lblEType2 = New System.Windows.Forms.Label
        Me.lblEShipStation = New System.Windows.Forms.Label
        Me.lblEUIC = New System.Windows.Forms.Label
        Me.cbEATADSW = New System.Windows.Forms.CheckBox
        Me.cbEInactive = New System.Windows.Forms.CheckBox
        Me.cbETAR = New System.Windows.Forms.CheckBox
        Me.cbEActive = New System.Windows.Forms.CheckBox
        Me.lblEType1 = New System.Windows.Forms.Label
        Me.tbESSN1 = New System.Windows.Forms.MaskedTextBox
        Me.lblESSN1 = New System.Windows.Forms.Label
        Me.lblEDesig1 = New System.Windows.Forms.Label
        Me.lblERate1 = New System.Windows.Forms.Label
        Me.lblEName1 = New System.Windows.Forms.Label
        Me.Label403 = New System.Windows.Forms.Label
        Me.lblERpt1 = New System.Windows.Forms.Label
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
        Me.tabEval = New System.Windows.Forms.TabControl
        Me.MenuStrip1.SuspendLayout()
        Me.tabEBack.SuspendLayout()
        Me.tabEFront.SuspendLayout()
        Me.tabEval.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1010, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewEvaluationToolStripMenuItem, Me.SaveEvaluationToolStripMenuItem, Me.PrintToolStripMenuItem, Me.PrintFrontPageToolStripMenuItem, Me.PrintBackPageToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewEvaluationToolStripMenuItem
        '
        Me.NewEvaluationToolStripMenuItem.Name = "NewEvaluationToolStripMenuItem"
        Me.NewEvaluationToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.NewEvaluationToolStripMenuItem.Text = "New Evaluation"
        '
        'SaveEvaluationToolStripMenuItem
        '
        Me.SaveEvaluationToolStripMenuItem.Name = "SaveEvaluationToolStripMenuItem"
        Me.SaveEvaluationToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SaveEvaluationToolStripMenuItem.Text = "Save Evaluation"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintFrontPageToolStripMenuItem
        '
        Me.PrintFrontPageToolStripMenuItem.Name = "PrintFrontPageToolStripMenuItem"
        Me.PrintFrontPageToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PrintFrontPageToolStripMenuItem.Text = "Print Front Page"
        '
        'PrintBackPageToolStripMenuItem
        '
        Me.PrintBackPageToolStripMenuItem.Name = "PrintBackPageToolStripMenuItem"
        Me.PrintBackPageToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PrintBackPageToolStripMenuItem.Text = "Print Back Page"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PrintSetupToolStripMenuItem.Text = "Print Setup"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutoSummaryToolStripMenuItem, Me.SpellCheckToolStripMenuItem, Me.ValidateReportToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'AutoSummaryToolStripMenuItem
        '
        Me.AutoSummaryToolStripMenuItem.Name = "AutoSummaryToolStripMenuItem"
        Me.AutoSummaryToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AutoSummaryToolStripMenuItem.Text = "Auto Summary"
        '
        'SpellCheckToolStripMenuItem
        '
        Me.SpellCheckToolStripMenuItem.Name = "SpellCheckToolStripMenuItem"
        Me.SpellCheckToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SpellCheckToolStripMenuItem.Text = "Spell Check"
        '
        'ValidateReportToolStripMenuItem
        '
        Me.ValidateReportToolStripMenuItem.Name = "ValidateReportToolStripMenuItem"
        Me.ValidateReportToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ValidateReportToolStripMenuItem.Text = "Validate Report"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SupportToolStripMenuItem, Me.InternetHelpToolStripMenuItem, Me.AboutNavFit98AToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'SupportToolStripMenuItem
        '
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SupportToolStripMenuItem.Text = "Support"
        '
        'InternetHelpToolStripMenuItem
        '
        Me.InternetHelpToolStripMenuItem.Name = "InternetHelpToolStripMenuItem"
        Me.InternetHelpToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.InternetHelpToolStripMenuItem.Text = "Internet Help"
        '
        'AboutNavFit98AToolStripMenuItem
        '
        Me.AboutNavFit98AToolStripMenuItem.Name = "AboutNavFit98AToolStripMenuItem"
        Me.AboutNavFit98AToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.AboutNavFit98AToolStripMenuItem.Text = "About NavFit98A"
        '
        'tabEBack
        '
        Me.tabEBack.AutoScroll = True
        Me.tabEBack.BackColor = System.Drawing.Color.White
        Me.tabEBack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabEBack.Controls.Add(Me.lblBlock43)
        Me.tabEBack.Controls.Add(Me.lblBlock44)
        Me.tabEBack.Controls.Add(Me.tbERSInfo)
        Me.tabEBack.Controls.Add(Me.tbESumGrpAvg)
        Me.tabEBack.Controls.Add(Me.dteESeniorRaterDate)
        Me.tabEBack.Controls.Add(Me.tbESeniorRater)
        Me.tabEBack.Controls.Add(Me.tbERSAddress)
        Me.tabEBack.Controls.Add(Me.tbESummaryEP)
        Me.tabEBack.Controls.Add(Me.tbESummaryMP)
        Me.tabEBack.Controls.Add(Me.tbESummaryProm)
        Me.tabEBack.Controls.Add(Me.tbESummaryProg)
        Me.tabEBack.Controls.Add(Me.tbESummarySP)
        Me.tabEBack.Controls.Add(Me.cbEPromRecEP)
        Me.tabEBack.Controls.Add(Me.cbEPromRecMP)
        Me.tabEBack.Controls.Add(Me.cbEPromRecProm)
        Me.tabEBack.Controls.Add(Me.cbEPromRecProg)
        Me.tabEBack.Controls.Add(Me.cbEPromRecSP)
        Me.tabEBack.Controls.Add(Me.cbEPromRecNOB)
        Me.tabEBack.Controls.Add(Me.tbEQualifications)
        Me.tabEBack.Controls.Add(Me.tbEComments)
        Me.tabEBack.Controls.Add(Me.dteERaterDate)
        Me.tabEBack.Controls.Add(Me.tbERater)
        Me.tabEBack.Controls.Add(Me.Label155)
        Me.tabEBack.Controls.Add(Me.Label154)
        Me.tabEBack.Controls.Add(Me.Label153)
        Me.tabEBack.Controls.Add(Me.Label152)
        Me.tabEBack.Controls.Add(Me.Label151)
        Me.tabEBack.Controls.Add(Me.Label150)
        Me.tabEBack.Controls.Add(Me.Label149)
        Me.tabEBack.Controls.Add(Me.Label148)
        Me.tabEBack.Controls.Add(Me.Label147)
        Me.tabEBack.Controls.Add(Me.cbERetentionNo)
        Me.tabEBack.Controls.Add(Me.cbERetentionYes)
        Me.tabEBack.Controls.Add(Me.Label146)
        Me.tabEBack.Controls.Add(Me.Label145)
        Me.tabEBack.Controls.Add(Me.Label144)
        Me.tabEBack.Controls.Add(Me.Label143)
        Me.tabEBack.Controls.Add(Me.Label142)
        Me.tabEBack.Controls.Add(Me.Label141)
        Me.tabEBack.Controls.Add(Me.Label140)
        Me.tabEBack.Controls.Add(Me.Label139)
        Me.tabEBack.Controls.Add(Me.Label138)
        Me.tabEBack.Controls.Add(Me.Label137)
        Me.tabEBack.Controls.Add(Me.Label136)
        Me.tabEBack.Controls.Add(Me.cbEStatementNo)
        Me.tabEBack.Controls.Add(Me.cbEStatementYes)
        Me.tabEBack.Controls.Add(Me.Label135)
        Me.tabEBack.Controls.Add(Me.Label134)
        Me.tabEBack.Controls.Add(Me.Label133)
        Me.tabEBack.Controls.Add(Me.Label132)
        Me.tabEBack.Controls.Add(Me.Label130)
        Me.tabEBack.Controls.Add(Me.Label131)
        Me.tabEBack.Controls.Add(Me.Label128)
        Me.tabEBack.Controls.Add(Me.Label129)
        Me.tabEBack.Controls.Add(Me.Label127)
        Me.tabEBack.Controls.Add(Me.Label126)
        Me.tabEBack.Controls.Add(Me.Label125)
        Me.tabEBack.Controls.Add(Me.Label124)
        Me.tabEBack.Controls.Add(Me.Label123)
        Me.tabEBack.Controls.Add(Me.coECommentsPitch)
        Me.tabEBack.Controls.Add(Me.Label122)
        Me.tabEBack.Controls.Add(Me.Label121)
        Me.tabEBack.Controls.Add(Me.Label120)
        Me.tabEBack.Controls.Add(Me.tbERecommendB)
        Me.tabEBack.Controls.Add(Me.tbERecommendA)
        Me.tabEBack.Controls.Add(Me.tbEIndTraitAvg)
        Me.tabEBack.Controls.Add(Me.Label118)
        Me.tabEBack.Controls.Add(Me.Label119)
        Me.tabEBack.Controls.Add(Me.Label115)
        Me.tabEBack.Controls.Add(Me.Label116)
        Me.tabEBack.Controls.Add(Me.Label117)
        Me.tabEBack.Controls.Add(Me.Label112)
        Me.tabEBack.Controls.Add(Me.Label113)
        Me.tabEBack.Controls.Add(Me.Label114)
        Me.tabEBack.Controls.Add(Me.Label111)
        Me.tabEBack.Controls.Add(Me.Label105)
        Me.tabEBack.Controls.Add(Me.Label106)
        Me.tabEBack.Controls.Add(Me.Label107)
        Me.tabEBack.Controls.Add(Me.Label108)
        Me.tabEBack.Controls.Add(Me.Label109)
        Me.tabEBack.Controls.Add(Me.Label110)
        Me.tabEBack.Controls.Add(Me.cbELead5)
        Me.tabEBack.Controls.Add(Me.cbELead2)
        Me.tabEBack.Controls.Add(Me.cbELead4)
        Me.tabEBack.Controls.Add(Me.cbELead3)
        Me.tabEBack.Controls.Add(Me.cbELead1)
        Me.tabEBack.Controls.Add(Me.Label104)
        Me.tabEBack.Controls.Add(Me.cbELeadNOB)
        Me.tabEBack.Controls.Add(Me.Label99)
        Me.tabEBack.Controls.Add(Me.Label100)
        Me.tabEBack.Controls.Add(Me.Label101)
        Me.tabEBack.Controls.Add(Me.Label102)
        Me.tabEBack.Controls.Add(Me.Label103)
        Me.tabEBack.Controls.Add(Me.Label89)
        Me.tabEBack.Controls.Add(Me.Label90)
        Me.tabEBack.Controls.Add(Me.Label91)
        Me.tabEBack.Controls.Add(Me.Label92)
        Me.tabEBack.Controls.Add(Me.Label93)
        Me.tabEBack.Controls.Add(Me.Label94)
        Me.tabEBack.Controls.Add(Me.Label95)
        Me.tabEBack.Controls.Add(Me.Label96)
        Me.tabEBack.Controls.Add(Me.Label97)
        Me.tabEBack.Controls.Add(Me.Label98)
        Me.tabEBack.Controls.Add(Me.Label79)
        Me.tabEBack.Controls.Add(Me.Label80)
        Me.tabEBack.Controls.Add(Me.Label81)
        Me.tabEBack.Controls.Add(Me.Label82)
        Me.tabEBack.Controls.Add(Me.Label83)
        Me.tabEBack.Controls.Add(Me.Label84)
        Me.tabEBack.Controls.Add(Me.Label85)
        Me.tabEBack.Controls.Add(Me.Label86)
        Me.tabEBack.Controls.Add(Me.Label87)
        Me.tabEBack.Controls.Add(Me.Label88)
        Me.tabEBack.Controls.Add(Me.Label69)
        Me.tabEBack.Controls.Add(Me.Label70)
        Me.tabEBack.Controls.Add(Me.Label71)
        Me.tabEBack.Controls.Add(Me.Label72)
        Me.tabEBack.Controls.Add(Me.Label73)
        Me.tabEBack.Controls.Add(Me.Label74)
        Me.tabEBack.Controls.Add(Me.Label75)
        Me.tabEBack.Controls.Add(Me.Label76)
        Me.tabEBack.Controls.Add(Me.Label77)
        Me.tabEBack.Controls.Add(Me.Label78)
        Me.tabEBack.Controls.Add(Me.Label44)
        Me.tabEBack.Controls.Add(Me.Label45)
        Me.tabEBack.Controls.Add(Me.Label46)
        Me.tabEBack.Controls.Add(Me.Label62)
        Me.tabEBack.Controls.Add(Me.Label63)
        Me.tabEBack.Controls.Add(Me.Label64)
        Me.tabEBack.Controls.Add(Me.Label65)
        Me.tabEBack.Controls.Add(Me.Label66)
        Me.tabEBack.Controls.Add(Me.Label67)
        Me.tabEBack.Controls.Add(Me.Label68)
        Me.tabEBack.Controls.Add(Me.Label37)
        Me.tabEBack.Controls.Add(Me.Label38)
        Me.tabEBack.Controls.Add(Me.Label39)
        Me.tabEBack.Controls.Add(Me.Label40)
        Me.tabEBack.Controls.Add(Me.Label41)
        Me.tabEBack.Controls.Add(Me.Label27)
        Me.tabEBack.Controls.Add(Me.Label28)
        Me.tabEBack.Controls.Add(Me.Label29)
        Me.tabEBack.Controls.Add(Me.Label30)
        Me.tabEBack.Controls.Add(Me.Label31)
        Me.tabEBack.Controls.Add(Me.Label17)
        Me.tabEBack.Controls.Add(Me.Label18)
        Me.tabEBack.Controls.Add(Me.Label19)
        Me.tabEBack.Controls.Add(Me.Label20)
        Me.tabEBack.Controls.Add(Me.Label21)
        Me.tabEBack.Controls.Add(Me.cbETeam5)
        Me.tabEBack.Controls.Add(Me.Label22)
        Me.tabEBack.Controls.Add(Me.Label23)
        Me.tabEBack.Controls.Add(Me.Label24)
        Me.tabEBack.Controls.Add(Me.Label25)
        Me.tabEBack.Controls.Add(Me.Label26)
        Me.tabEBack.Controls.Add(Me.Label32)
        Me.tabEBack.Controls.Add(Me.Label33)
        Me.tabEBack.Controls.Add(Me.Label34)
        Me.tabEBack.Controls.Add(Me.Label35)
        Me.tabEBack.Controls.Add(Me.Label36)
        Me.tabEBack.Controls.Add(Me.Label42)
        Me.tabEBack.Controls.Add(Me.Label43)
        Me.tabEBack.Controls.Add(Me.Label47)
        Me.tabEBack.Controls.Add(Me.cbETeam2)
        Me.tabEBack.Controls.Add(Me.cbETeam4)
        Me.tabEBack.Controls.Add(Me.cbETeam3)
        Me.tabEBack.Controls.Add(Me.cbETeam1)
        Me.tabEBack.Controls.Add(Me.Label48)
        Me.tabEBack.Controls.Add(Me.cbETeamNOB)
        Me.tabEBack.Controls.Add(Me.Label49)
        Me.tabEBack.Controls.Add(Me.Label50)
        Me.tabEBack.Controls.Add(Me.Label51)
        Me.tabEBack.Controls.Add(Me.Label52)
        Me.tabEBack.Controls.Add(Me.Label53)
        Me.tabEBack.Controls.Add(Me.Label54)
        Me.tabEBack.Controls.Add(Me.Label55)
        Me.tabEBack.Controls.Add(Me.Label56)
        Me.tabEBack.Controls.Add(Me.Label57)
        Me.tabEBack.Controls.Add(Me.Label58)
        Me.tabEBack.Controls.Add(Me.Label59)
        Me.tabEBack.Controls.Add(Me.Label60)
        Me.tabEBack.Controls.Add(Me.Label61)
        Me.tabEBack.Controls.Add(Me.Label3)
        Me.tabEBack.Controls.Add(Me.Label4)
        Me.tabEBack.Controls.Add(Me.Label5)
        Me.tabEBack.Controls.Add(Me.Label6)
        Me.tabEBack.Controls.Add(Me.Label7)
        Me.tabEBack.Controls.Add(Me.Label8)
        Me.tabEBack.Controls.Add(Me.Label9)
        Me.tabEBack.Controls.Add(Me.Label10)
        Me.tabEBack.Controls.Add(Me.Label11)
        Me.tabEBack.Controls.Add(Me.Label12)
        Me.tabEBack.Controls.Add(Me.Label13)
        Me.tabEBack.Controls.Add(Me.Label14)
        Me.tabEBack.Controls.Add(Me.Label15)
        Me.tabEBack.Controls.Add(Me.Label16)
        Me.tabEBack.Controls.Add(Me.tbERate2)
        Me.tabEBack.Controls.Add(Me.tbEDesig2)
        Me.tabEBack.Controls.Add(Me.tbEName2)
        Me.tabEBack.Controls.Add(Me.tbESSN2)
        Me.tabEBack.Controls.Add(Me.Label383)
        Me.tabEBack.Controls.Add(Me.Label405)
        Me.tabEBack.Controls.Add(Me.Label406)
        Me.tabEBack.Controls.Add(Me.Label407)
        Me.tabEBack.Controls.Add(Me.Label408)
        Me.tabEBack.Controls.Add(Me.Label409)
        Me.tabEBack.Controls.Add(Me.ShapeContainer2)
        Me.tabEBack.Location = New System.Drawing.Point(4, 22)
        Me.tabEBack.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.tabEBack.Name = "tabEBack"
        Me.tabEBack.Size = New System.Drawing.Size(999, 496)
        Me.tabEBack.TabIndex = 1
        Me.tabEBack.Text = "Back Page"
        '
        'lblBlock43
        '
        Me.lblBlock43.AutoSize = True
        Me.lblBlock43.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlock43.ForeColor = System.Drawing.Color.Red
        Me.lblBlock43.Location = New System.Drawing.Point(442, 675)
        Me.lblBlock43.Name = "lblBlock43"
        Me.lblBlock43.Size = New System.Drawing.Size(391, 15)
        Me.lblBlock43.TabIndex = 410
        Me.lblBlock43.Text = "You are over the 18 Line limit for Block 43. Text over 18 lines will be truncated" & _
            "."
        Me.lblBlock43.Visible = False
        '
        'lblBlock44
        '
        Me.lblBlock44.AutoSize = True
        Me.lblBlock44.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlock44.ForeColor = System.Drawing.Color.Red
        Me.lblBlock44.Location = New System.Drawing.Point(570, 1133)
        Me.lblBlock44.Name = "lblBlock44"
        Me.lblBlock44.Size = New System.Drawing.Size(379, 15)
        Me.lblBlock44.TabIndex = 411
        Me.lblBlock44.Text = "You are over the 2 Line limit for Block 44. Text over 2 lines will be truncated."
        Me.lblBlock44.Visible = False
        '
        'tbERSInfo
        '
        Me.tbERSInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbERSInfo.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbERSInfo.Location = New System.Drawing.Point(540, 1464)
        Me.tbERSInfo.Multiline = True
        Me.tbERSInfo.Name = "tbERSInfo"
        Me.tbERSInfo.Size = New System.Drawing.Size(410, 36)
        Me.tbERSInfo.TabIndex = 41
        '
        'tbESumGrpAvg
        '
        Me.tbESumGrpAvg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbESumGrpAvg.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbESumGrpAvg.Location = New System.Drawing.Point(672, 1415)
        Me.tbESumGrpAvg.MaxLength = 28
        Me.tbESumGrpAvg.Name = "tbESumGrpAvg"
        Me.tbESumGrpAvg.Size = New System.Drawing.Size(93, 19)
        Me.tbESumGrpAvg.TabIndex = 393
        '
        'dteESeniorRaterDate
        '
        Me.dteESeniorRaterDate.CausesValidation = False
        Me.dteESeniorRaterDate.CustomFormat = " "
        Me.dteESeniorRaterDate.Enabled = False
        Me.dteESeniorRaterDate.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteESeniorRaterDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dteESeniorRaterDate.Location = New System.Drawing.Point(402, 1396)
        Me.dteESeniorRaterDate.Name = "dteESeniorRaterDate"
        Me.dteESeniorRaterDate.Size = New System.Drawing.Size(117, 26)
        Me.dteESeniorRaterDate.TabIndex = 38
        Me.dteESeniorRaterDate.Visible = False
        '
        'tbESeniorRater
        '
        Me.tbESeniorRater.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbESeniorRater.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbESeniorRater.Location = New System.Drawing.Point(15, 1401)
        Me.tbESeniorRater.MaxLength = 28
        Me.tbESeniorRater.Name = "tbESeniorRater"
        Me.tbESeniorRater.Size = New System.Drawing.Size(287, 19)
        Me.tbESeniorRater.TabIndex = 37
        '
        'tbERSAddress
        '
        Me.tbERSAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbERSAddress.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbERSAddress.Location = New System.Drawing.Point(688, 1273)
        Me.tbERSAddress.Multiline = True
        Me.tbERSAddress.Name = "tbERSAddress"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub

End Class
