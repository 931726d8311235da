<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NF_Eval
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.tbERSAddress.Size = New System.Drawing.Size(265, 69)
        Me.tbERSAddress.TabIndex = 36
        '
        'tbESummaryEP
        '
        Me.tbESummaryEP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbESummaryEP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbESummaryEP.Location = New System.Drawing.Point(608, 1309)
        Me.tbESummaryEP.Name = "tbESummaryEP"
        Me.tbESummaryEP.Size = New System.Drawing.Size(56, 19)
        Me.tbESummaryEP.TabIndex = 33
        '
        'tbESummaryMP
        '
        Me.tbESummaryMP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbESummaryMP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbESummaryMP.Location = New System.Drawing.Point(512, 1309)
        Me.tbESummaryMP.Name = "tbESummaryMP"
        Me.tbESummaryMP.Size = New System.Drawing.Size(56, 19)
        Me.tbESummaryMP.TabIndex = 32
        '
        'tbESummaryProm
        '
        Me.tbESummaryProm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbESummaryProm.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbESummaryProm.Location = New System.Drawing.Point(417, 1309)
        Me.tbESummaryProm.Name = "tbESummaryProm"
        Me.tbESummaryProm.Size = New System.Drawing.Size(56, 19)
        Me.tbESummaryProm.TabIndex = 31
        '
        'tbESummaryProg
        '
        Me.tbESummaryProg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbESummaryProg.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbESummaryProg.Location = New System.Drawing.Point(322, 1309)
        Me.tbESummaryProg.Name = "tbESummaryProg"
        Me.tbESummaryProg.Size = New System.Drawing.Size(56, 19)
        Me.tbESummaryProg.TabIndex = 30
        '
        'tbESummarySP
        '
        Me.tbESummarySP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbESummarySP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbESummarySP.Location = New System.Drawing.Point(223, 1309)
        Me.tbESummarySP.Name = "tbESummarySP"
        Me.tbESummarySP.Size = New System.Drawing.Size(56, 19)
        Me.tbESummarySP.TabIndex = 29
        '
        'cbEPromRecEP
        '
        Me.cbEPromRecEP.AutoSize = True
        Me.cbEPromRecEP.Location = New System.Drawing.Point(630, 1271)
        Me.cbEPromRecEP.Name = "cbEPromRecEP"
        Me.cbEPromRecEP.Size = New System.Drawing.Size(15, 14)
        Me.cbEPromRecEP.TabIndex = 28
        Me.cbEPromRecEP.UseVisualStyleBackColor = True
        '
        'cbEPromRecMP
        '
        Me.cbEPromRecMP.AutoSize = True
        Me.cbEPromRecMP.Location = New System.Drawing.Point(535, 1271)
        Me.cbEPromRecMP.Name = "cbEPromRecMP"
        Me.cbEPromRecMP.Size = New System.Drawing.Size(15, 14)
        Me.cbEPromRecMP.TabIndex = 27
        Me.cbEPromRecMP.UseVisualStyleBackColor = True
        '
        'cbEPromRecProm
        '
        Me.cbEPromRecProm.AutoSize = True
        Me.cbEPromRecProm.Location = New System.Drawing.Point(438, 1271)
        Me.cbEPromRecProm.Name = "cbEPromRecProm"
        Me.cbEPromRecProm.Size = New System.Drawing.Size(15, 14)
        Me.cbEPromRecProm.TabIndex = 26
        Me.cbEPromRecProm.UseVisualStyleBackColor = True
        '
        'cbEPromRecProg
        '
        Me.cbEPromRecProg.AutoSize = True
        Me.cbEPromRecProg.Location = New System.Drawing.Point(341, 1271)
        Me.cbEPromRecProg.Name = "cbEPromRecProg"
        Me.cbEPromRecProg.Size = New System.Drawing.Size(15, 14)
        Me.cbEPromRecProg.TabIndex = 25
        Me.cbEPromRecProg.UseVisualStyleBackColor = True
        '
        'cbEPromRecSP
        '
        Me.cbEPromRecSP.AutoSize = True
        Me.cbEPromRecSP.Location = New System.Drawing.Point(243, 1271)
        Me.cbEPromRecSP.Name = "cbEPromRecSP"
        Me.cbEPromRecSP.Size = New System.Drawing.Size(15, 14)
        Me.cbEPromRecSP.TabIndex = 24
        Me.cbEPromRecSP.UseVisualStyleBackColor = True
        '
        'cbEPromRecNOB
        '
        Me.cbEPromRecNOB.AutoSize = True
        Me.cbEPromRecNOB.Location = New System.Drawing.Point(148, 1271)
        Me.cbEPromRecNOB.Name = "cbEPromRecNOB"
        Me.cbEPromRecNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbEPromRecNOB.TabIndex = 23
        Me.cbEPromRecNOB.UseVisualStyleBackColor = True
        '
        'tbEQualifications
        '
        Me.tbEQualifications.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbEQualifications.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEQualifications.Location = New System.Drawing.Point(15, 1159)
        Me.tbEQualifications.MaxLength = 400
        Me.tbEQualifications.Multiline = True
        Me.tbEQualifications.Name = "tbEQualifications"
        Me.tbEQualifications.Size = New System.Drawing.Size(910, 48)
        Me.tbEQualifications.TabIndex = 22
        '
        'tbEComments
        '
        Me.tbEComments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbEComments.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEComments.Location = New System.Drawing.Point(16, 714)
        Me.tbEComments.MaxLength = 2500
        Me.tbEComments.Multiline = True
        Me.tbEComments.Name = "tbEComments"
        Me.tbEComments.Size = New System.Drawing.Size(926, 404)
        Me.tbEComments.TabIndex = 21
        '
        'dteERaterDate
        '
        Me.dteERaterDate.CausesValidation = False
        Me.dteERaterDate.CustomFormat = " "
        Me.dteERaterDate.Enabled = False
        Me.dteERaterDate.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteERaterDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dteERaterDate.Location = New System.Drawing.Point(836, 596)
        Me.dteERaterDate.Name = "dteERaterDate"
        Me.dteERaterDate.Size = New System.Drawing.Size(117, 26)
        Me.dteERaterDate.TabIndex = 19
        Me.dteERaterDate.Visible = False
        '
        'tbERater
        '
        Me.tbERater.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbERater.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbERater.Location = New System.Drawing.Point(513, 596)
        Me.tbERater.MaxLength = 28
        Me.tbERater.Name = "tbERater"
        Me.tbERater.Size = New System.Drawing.Size(287, 19)
        Me.tbERater.TabIndex = 19
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(818, 1522)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(33, 15)
        Me.Label155.TabIndex = 374
        Me.Label155.Text = "Date:"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(818, 1408)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(33, 15)
        Me.Label154.TabIndex = 373
        Me.Label154.Text = "Date:"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Times New Roman", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(536, 1447)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(420, 12)
        Me.Label153.TabIndex = 372
        Me.Label153.Text = "52.Type name, grade, command, UIC and signature of Regular Reporting Senior on Co" & _
            "ncurrent Report"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(536, 1417)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(133, 15)
        Me.Label152.TabIndex = 371
        Me.Label152.Text = "Summary Group Average:"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(536, 1350)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(166, 15)
        Me.Label151.TabIndex = 370
        Me.Label151.Text = "50. Signature of Reporting Senior"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(341, 1522)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(33, 15)
        Me.Label150.TabIndex = 369
        Me.Label150.Text = "Date:"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(366, 1401)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(33, 15)
        Me.Label149.TabIndex = 368
        Me.Label149.Text = "Date:"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(697, 1257)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(149, 15)
        Me.Label148.TabIndex = 367
        Me.Label148.Text = "48. Reporting Senior Address"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(851, 1234)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(77, 15)
        Me.Label147.TabIndex = 366
        Me.Label147.Text = "Recommended"
        '
        'cbERetentionNo
        '
        Me.cbERetentionNo.AutoSize = True
        Me.cbERetentionNo.Location = New System.Drawing.Point(801, 1235)
        Me.cbERetentionNo.Name = "cbERetentionNo"
        Me.cbERetentionNo.Size = New System.Drawing.Size(15, 14)
        Me.cbERetentionNo.TabIndex = 34
        Me.cbERetentionNo.UseVisualStyleBackColor = True
        '
        'cbERetentionYes
        '
        Me.cbERetentionYes.AutoSize = True
        Me.cbERetentionYes.Location = New System.Drawing.Point(933, 1235)
        Me.cbERetentionYes.Name = "cbERetentionYes"
        Me.cbERetentionYes.Size = New System.Drawing.Size(15, 14)
        Me.cbERetentionYes.TabIndex = 35
        Me.cbERetentionYes.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(697, 1234)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(99, 15)
        Me.Label146.TabIndex = 363
        Me.Label146.Text = "Not Recommended"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(697, 1219)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(75, 15)
        Me.Label145.TabIndex = 362
        Me.Label145.Text = "47. Retention:"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(613, 1234)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(48, 15)
        Me.Label144.TabIndex = 361
        Me.Label144.Text = "Promote"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(619, 1219)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(33, 15)
        Me.Label143.TabIndex = 360
        Me.Label143.Text = "Early"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(523, 1234)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(48, 15)
        Me.Label142.TabIndex = 359
        Me.Label142.Text = "Promote"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(523, 1219)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(34, 15)
        Me.Label141.TabIndex = 358
        Me.Label141.Text = "Must"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(418, 1225)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(62, 15)
        Me.Label140.TabIndex = 357
        Me.Label140.Text = "Promotable"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(318, 1225)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(62, 15)
        Me.Label139.TabIndex = 356
        Me.Label139.Text = "Progressing"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(223, 1234)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(52, 15)
        Me.Label138.TabIndex = 355
        Me.Label138.Text = "Problems"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(223, 1219)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(57, 15)
        Me.Label137.TabIndex = 354
        Me.Label137.Text = "Significant"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(139, 1225)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(33, 15)
        Me.Label136.TabIndex = 353
        Me.Label136.Text = "NOB"
        '
        'cbEStatementNo
        '
        Me.cbEStatementNo.AutoSize = True
        Me.cbEStatementNo.Location = New System.Drawing.Point(401, 1481)
        Me.cbEStatementNo.Name = "cbEStatementNo"
        Me.cbEStatementNo.Size = New System.Drawing.Size(15, 14)
        Me.cbEStatementNo.TabIndex = 40
        Me.cbEStatementNo.UseVisualStyleBackColor = True
        '
        'cbEStatementYes
        '
        Me.cbEStatementYes.AutoSize = True
        Me.cbEStatementYes.Location = New System.Drawing.Point(160, 1481)
        Me.cbEStatementYes.Name = "cbEStatementYes"
        Me.cbEStatementYes.Size = New System.Drawing.Size(15, 14)
        Me.cbEStatementYes.TabIndex = 39
        Me.cbEStatementYes.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(210, 1480)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(188, 15)
        Me.Label135.TabIndex = 350
        Me.Label135.Text = "I do not intend to submit a statement."
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(4, 1480)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(154, 15)
        Me.Label134.TabIndex = 349
        Me.Label134.Text = "I intend to submit a statement."
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(4, 1462)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(305, 15)
        Me.Label133.TabIndex = 348
        Me.Label133.Text = "performance, and understand my right to submit a statement."""
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(4, 1446)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(406, 15)
        Me.Label132.TabIndex = 347
        Me.Label132.Text = "51. Signature of Individual Evaluated. ""I have seen this report, been apprised o" & _
            "f my"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(4, 1365)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(488, 14)
        Me.Label130.TabIndex = 346
        Me.Label130.Text = "against these performance standards and have provided written explanation to suppo" & _
            "rt the marks of 1.0."
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(4, 1351)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(496, 14)
        Me.Label131.TabIndex = 345
        Me.Label131.Text = "49. Signature of Senior Rater (Typed Name && Grade/Rate): I have reviewed the eval" & _
            "uation of this member"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(4, 1320)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(71, 15)
        Me.Label128.TabIndex = 344
        Me.Label128.Text = "SUMMARY"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(4, 1305)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(22, 15)
        Me.Label129.TabIndex = 343
        Me.Label129.Text = "46."
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(4, 1278)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(79, 15)
        Me.Label127.TabIndex = 342
        Me.Label127.Text = "INDIVIDUAL"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(4, 1263)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(22, 15)
        Me.Label126.TabIndex = 341
        Me.Label126.Text = "45."
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(4, 1234)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(90, 15)
        Me.Label125.TabIndex = 340
        Me.Label125.Text = "Recommendation"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(20, 1219)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(58, 15)
        Me.Label124.TabIndex = 339
        Me.Label124.Text = "Promotion"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(4, 1133)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(562, 15)
        Me.Label123.TabIndex = 338
        Me.Label123.Text = "44. QUALIFICATIONS/ACHIEVEMENTS - Education, awards, community involvement, etc., d" & _
            "uring this period."
        '
        'coECommentsPitch
        '
        Me.coECommentsPitch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.coECommentsPitch.FormattingEnabled = True
        Me.coECommentsPitch.Items.AddRange(New Object() {"10 Point", "12 Point"})
        Me.coECommentsPitch.Location = New System.Drawing.Point(848, 683)
        Me.coECommentsPitch.Name = "coECommentsPitch"
        Me.coECommentsPitch.Size = New System.Drawing.Size(105, 21)
        Me.coECommentsPitch.TabIndex = 20
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(4, 675)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(380, 15)
        Me.Label122.TabIndex = 336
        Me.Label122.Text = "Font must be 10 or 12 Pitch (10 or 12 point) only. Use upper and lower case."
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(4, 660)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(881, 15)
        Me.Label121.TabIndex = 335
        Me.Label121.Text = "43. COMMENTS ON PERFORMANCE: * All 1.0 marks, three 2.0 marks, and 2.0 marks in Bl" & _
            "ock 35 must be specifically substantiated in comments. Comments must be verifiab" & _
            "le."
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(804, 600)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(33, 15)
        Me.Label120.TabIndex = 334
        Me.Label120.Text = "Date:"
        '
        'tbERecommendB
        '
        Me.tbERecommendB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbERecommendB.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbERecommendB.Location = New System.Drawing.Point(346, 596)
        Me.tbERecommendB.Multiline = True
        Me.tbERecommendB.Name = "tbERecommendB"
        Me.tbERecommendB.Size = New System.Drawing.Size(145, 50)
        Me.tbERecommendB.TabIndex = 18
        '
        'tbERecommendA
        '
        Me.tbERecommendA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbERecommendA.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbERecommendA.Location = New System.Drawing.Point(174, 595)
        Me.tbERecommendA.Multiline = True
        Me.tbERecommendA.Name = "tbERecommendA"
        Me.tbERecommendA.Size = New System.Drawing.Size(145, 50)
        Me.tbERecommendA.TabIndex = 17
        '
        'tbEIndTraitAvg
        '
        Me.tbEIndTraitAvg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbEIndTraitAvg.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEIndTraitAvg.Location = New System.Drawing.Point(24, 608)
        Me.tbEIndTraitAvg.Name = "tbEIndTraitAvg"
        Me.tbEIndTraitAvg.Size = New System.Drawing.Size(85, 26)
        Me.tbEIndTraitAvg.TabIndex = 331
        Me.tbEIndTraitAvg.TabStop = False
        Me.tbEIndTraitAvg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Times New Roman", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(513, 555)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(258, 12)
        Me.Label118.TabIndex = 330
        Me.Label118.Text = "performance standards and have forwarded written marks of 1.0."
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Times New Roman", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(513, 541)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(381, 12)
        Me.Label119.TabIndex = 329
        Me.Label119.Text = "42. Signature of Rater (Typed Name && Rate): I have evaluated this member against " & _
            "the above"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Times New Roman", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(170, 570)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(288, 12)
        Me.Label115.TabIndex = 328
        Me.Label115.Text = "Special Warfare Programs, Rating Instructor Duty, Other. (Be specific)"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Times New Roman", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(170, 555)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(309, 12)
        Me.Label116.TabIndex = 327
        Me.Label116.Text = "Sea Special Programs, Shore Special Programs, Commissioning Programs,"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Times New Roman", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(170, 541)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(324, 12)
        Me.Label117.TabIndex = 326
        Me.Label117.Text = "41. I recommend this individual for (maximum of two): Assignment in Rating,"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(4, 570)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(121, 15)
        Me.Label112.TabIndex = 325
        Me.Label112.Text = "number of graded traits."
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(4, 555)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(152, 15)
        Me.Label113.TabIndex = 324
        Me.Label113.Text = "total of trait scores divided by"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(4, 541)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(126, 15)
        Me.Label114.TabIndex = 323
        Me.Label114.Text = "40. Individual Trait Avg."
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(2, 1557)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(413, 14)
        Me.Label111.TabIndex = 322
        Me.Label111.Text = "NAVPERS 1616/26 (08-10) FOR OFFICIAL USE ONLY - PRIVACY ACT SENSITIVE"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(650, 340)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(14, 15)
        Me.Label105.TabIndex = 321
        Me.Label105.Text = "- "
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(650, 310)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(14, 15)
        Me.Label106.TabIndex = 320
        Me.Label106.Text = "- "
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(650, 281)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(14, 15)
        Me.Label107.TabIndex = 319
        Me.Label107.Text = "- "
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(357, 340)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(14, 15)
        Me.Label108.TabIndex = 318
        Me.Label108.Text = "- "
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(357, 310)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(14, 15)
        Me.Label109.TabIndex = 317
        Me.Label109.Text = "- "
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(357, 281)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(14, 15)
        Me.Label110.TabIndex = 316
        Me.Label110.Text = "- "
        '
        'cbELead5
        '
        Me.cbELead5.AutoSize = True
        Me.cbELead5.Location = New System.Drawing.Point(941, 511)
        Me.cbELead5.Name = "cbELead5"
        Me.cbELead5.Size = New System.Drawing.Size(15, 14)
        Me.cbELead5.TabIndex = 16
        Me.cbELead5.UseVisualStyleBackColor = True
        '
        'cbELead2
        '
        Me.cbELead2.AutoSize = True
        Me.cbELead2.Location = New System.Drawing.Point(394, 511)
        Me.cbELead2.Name = "cbELead2"
        Me.cbELead2.Size = New System.Drawing.Size(15, 14)
        Me.cbELead2.TabIndex = 13
        Me.cbELead2.UseVisualStyleBackColor = True
        '
        'cbELead4
        '
        Me.cbELead4.AutoSize = True
        Me.cbELead4.Location = New System.Drawing.Point(696, 511)
        Me.cbELead4.Name = "cbELead4"
        Me.cbELead4.Size = New System.Drawing.Size(15, 14)
        Me.cbELead4.TabIndex = 15
        Me.cbELead4.UseVisualStyleBackColor = True
        '
        'cbELead3
        '
        Me.cbELead3.AutoSize = True
        Me.cbELead3.Location = New System.Drawing.Point(631, 511)
        Me.cbELead3.Name = "cbELead3"
        Me.cbELead3.Size = New System.Drawing.Size(15, 14)
        Me.cbELead3.TabIndex = 14
        Me.cbELead3.UseVisualStyleBackColor = True
        '
        'cbELead1
        '
        Me.cbELead1.AutoSize = True
        Me.cbELead1.Location = New System.Drawing.Point(338, 511)
        Me.cbELead1.Name = "cbELead1"
        Me.cbELead1.Size = New System.Drawing.Size(15, 14)
        Me.cbELead1.TabIndex = 12
        Me.cbELead1.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(77, 510)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(33, 15)
        Me.Label104.TabIndex = 312
        Me.Label104.Text = "NOB"
        '
        'cbELeadNOB
        '
        Me.cbELeadNOB.AutoSize = True
        Me.cbELeadNOB.Location = New System.Drawing.Point(116, 511)
        Me.cbELeadNOB.Name = "cbELeadNOB"
        Me.cbELeadNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbELeadNOB.TabIndex = 11
        Me.cbELeadNOB.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(715, 479)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(146, 15)
        Me.Label99.TabIndex = 308
        Me.Label99.Text = "  professional lives of others."
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(715, 451)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(148, 15)
        Me.Label100.TabIndex = 307
        Me.Label100.Text = "  maintains top safety record."
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(715, 465)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(198, 15)
        Me.Label101.TabIndex = 306
        Me.Label101.Text = "- Constantly improves the personal and"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(715, 437)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(198, 15)
        Me.Label102.TabIndex = 305
        Me.Label102.Text = "- Makes subordinates safety-conscious,"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(715, 423)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(144, 15)
        Me.Label103.TabIndex = 304
        Me.Label103.Text = "- Exceptional communicator."
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(715, 408)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(158, 15)
        Me.Label89.TabIndex = 303
        Me.Label89.Text = "  challenges and inspires others."
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(715, 380)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(190, 15)
        Me.Label90.TabIndex = 302
        Me.Label90.Text = "  further command mission and vision."
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(715, 394)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(167, 15)
        Me.Label91.TabIndex = 301
        Me.Label91.Text = "- Perseveres through the toughest"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(715, 366)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(196, 15)
        Me.Label92.TabIndex = 300
        Me.Label92.Text = "- Leadership achievements dramatically"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(715, 352)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(69, 15)
        Me.Label93.TabIndex = 299
        Me.Label93.Text = "  efficiencies."
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(715, 337)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(188, 15)
        Me.Label94.TabIndex = 298
        Me.Label94.Text = "  develops process improvements and"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(715, 309)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(98, 15)
        Me.Label95.TabIndex = 297
        Me.Label95.Text = "  and development."
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(715, 323)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(172, 15)
        Me.Label96.TabIndex = 296
        Me.Label96.Text = "- Superb organizer, great foresight,"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(715, 295)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(214, 15)
        Me.Label97.TabIndex = 295
        Me.Label97.Text = "  subordinates reach highest level of growth"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(715, 281)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(164, 15)
        Me.Label98.TabIndex = 294
        Me.Label98.Text = "- Inspiring motivator and trainer,"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(381, -664)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(67, 15)
        Me.Label79.TabIndex = 293
        Me.Label79.Text = "  equipment."
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(381, -692)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(150, 15)
        Me.Label80.TabIndex = 292
        Me.Label80.Text = "- Clear, timely communicator."
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(381, -678)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(168, 15)
        Me.Label81.TabIndex = 291
        Me.Label81.Text = "- Ensures safety of personnel and"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(381, -706)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(190, 15)
        Me.Label82.TabIndex = 290
        Me.Label82.Text = "- Performs well in stressful situations."
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(381, -720)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(144, 15)
        Me.Label83.TabIndex = 289
        Me.Label83.Text = "  support command mission."
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(381, -735)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(201, 15)
        Me.Label84.TabIndex = 288
        Me.Label84.Text = "- Sets/achieves useful, realistic goals that"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(381, -763)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(235, 15)
        Me.Label85.TabIndex = 287
        Me.Label85.Text = "- Organizes successfully, implementing process"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(381, -749)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(161, 15)
        Me.Label86.TabIndex = 286
        Me.Label86.Text = "  improvements and efficiencies."
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(381, -777)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(77, 15)
        Me.Label87.TabIndex = 285
        Me.Label87.Text = "  subordinates."
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(381, -791)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(233, 15)
        Me.Label88.TabIndex = 284
        Me.Label88.Text = "- Effectively stimulates growth/development in"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(381, -602)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(67, 15)
        Me.Label69.TabIndex = 283
        Me.Label69.Text = "  equipment."
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(381, -630)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(150, 15)
        Me.Label70.TabIndex = 282
        Me.Label70.Text = "- Clear, timely communicator."
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(381, -616)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(168, 15)
        Me.Label71.TabIndex = 281
        Me.Label71.Text = "- Ensures safety of personnel and"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(381, -644)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(190, 15)
        Me.Label72.TabIndex = 280
        Me.Label72.Text = "- Performs well in stressful situations."
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(381, -658)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(144, 15)
        Me.Label73.TabIndex = 279
        Me.Label73.Text = "  support command mission."
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(381, -673)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(201, 15)
        Me.Label74.TabIndex = 278
        Me.Label74.Text = "- Sets/achieves useful, realistic goals that"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(381, -701)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(235, 15)
        Me.Label75.TabIndex = 277
        Me.Label75.Text = "- Organizes successfully, implementing process"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(381, -687)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(161, 15)
    End Sub

    Friend WithEvents tbEIndTraitAvg As System.Windows.Forms.TextBox
    Friend WithEvents tbEName2 As System.Windows.Forms.TextBox
    Friend WithEvents tbERate2 As System.Windows.Forms.TextBox
    Friend WithEvents tbEDesig2 As System.Windows.Forms.TextBox
    Friend WithEvents tbESSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents cbEMil3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents cbEMil1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents cbEMilNOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents cbEEO2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbEEO5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbEEO4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbEEO3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbEEO1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents cbEEONOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents cbEQual2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbEProf2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbEQual5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbEQual4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbEQual3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbEQual1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents cbEQualNOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents LineShape76 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape75 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape74 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape73 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape72 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape71 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape70 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape69 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape68 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape67 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape66 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape65 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape64 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape63 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape62 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape61 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape60 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape59 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape58 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape57 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape56 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape55 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape54 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape53 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape52 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape51 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape50 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape49 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents tabEFront As System.Windows.Forms.TabPage
    Friend WithEvents SaveEvaluationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutNavFit98AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ValidateReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintFrontPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintBackPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewEvaluationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpellCheckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents tbERecommendB As System.Windows.Forms.TextBox
    Friend WithEvents tbERecommendA As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents Label426 As System.Windows.Forms.Label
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
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents cbEPA2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents cbEPA5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents cbEPA4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents cbEPA3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents cbEPA1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents cbEPANOB As System.Windows.Forms.CheckBox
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
    Friend WithEvents cbEMil2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents cbEMil5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents cbEMil4 As System.Windows.Forms.CheckBox
    Friend WithEvents tbESSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents coEBilletSubcat As System.Windows.Forms.ComboBox
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents cbEConcurrent As System.Windows.Forms.CheckBox
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents cbERegular As System.Windows.Forms.CheckBox
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents cbENOB As System.Windows.Forms.CheckBox
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents cbESpecial As System.Windows.Forms.CheckBox
    Friend WithEvents cbEFrocking As System.Windows.Forms.CheckBox
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents cbEDetInd As System.Windows.Forms.CheckBox
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents lblEPeriodic As System.Windows.Forms.Label
    Friend WithEvents cbEPeriodic As System.Windows.Forms.CheckBox
    Friend WithEvents lblERptType As System.Windows.Forms.Label
    Friend WithEvents lblEDateReported As System.Windows.Forms.Label
    Friend WithEvents coEPromotionStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lblEPromotionStatus As System.Windows.Forms.Label
    Friend WithEvents lblEType2 As System.Windows.Forms.Label
    Friend WithEvents lblEShipStation As System.Windows.Forms.Label
    Friend WithEvents lblEUIC As System.Windows.Forms.Label
    Friend WithEvents cbEATADSW As System.Windows.Forms.CheckBox
    Friend WithEvents cbEInactive As System.Windows.Forms.CheckBox
    Friend WithEvents cbETAR As System.Windows.Forms.CheckBox
    Friend WithEvents cbEActive As System.Windows.Forms.CheckBox
    Friend WithEvents lblEType1 As System.Windows.Forms.Label
    Friend WithEvents lblESSN1 As System.Windows.Forms.Label
    Friend WithEvents lblEDesig1 As System.Windows.Forms.Label
    Friend WithEvents lblERate1 As System.Windows.Forms.Label
    Friend WithEvents lblEName1 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents lblERpt1 As System.Windows.Forms.Label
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
    Friend WithEvents tabEval As System.Windows.Forms.TabControl
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabEBack As System.Windows.Forms.TabPage


End Class
