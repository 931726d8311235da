Partial Public Class NF_Eval
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'Label258
        '
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(127, 15)
        Me.Label258.TabIndex = 148
        Me.Label258.Text = "MILITARY BEARING/"
        '
        'cbEMil3
        '
        Me.cbEMil3.AutoSize = True
        Me.cbEMil3.Location = New System.Drawing.Point(631, 1368)
        Me.cbEMil3.Name = "cbEMil3"
        Me.cbEMil3.Size = New System.Drawing.Size(15, 14)
        Me.cbEMil3.TabIndex = 170
        Me.cbEMil3.UseVisualStyleBackColor = True
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(4, 1266)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(84, 15)
        Me.Label259.TabIndex = 149
        Me.Label259.Text = "CHARACTER:"
        '
        'cbEMil1
        '
        Me.cbEMil1.AutoSize = True
        Me.cbEMil1.Location = New System.Drawing.Point(338, 1368)
        Me.cbEMil1.Name = "cbEMil1"
        Me.cbEMil1.Size = New System.Drawing.Size(15, 14)
        Me.cbEMil1.TabIndex = 169
        Me.cbEMil1.UseVisualStyleBackColor = True
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(4, 1281)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(109, 15)
        Me.Label260.TabIndex = 150
        Me.Label260.Text = "Appearance, conduct"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(77, 1367)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(33, 15)
        Me.Label261.TabIndex = 168
        Me.Label261.Text = "NOB"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(135, 1237)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(208, 15)
        Me.Label262.TabIndex = 151
        Me.Label262.Text = "- Consistently unsatisfactory appearance."
        '
        'cbEMilNOB
        '
        Me.cbEMilNOB.AutoSize = True
        Me.cbEMilNOB.Location = New System.Drawing.Point(116, 1368)
        Me.cbEMilNOB.Name = "cbEMilNOB"
        Me.cbEMilNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbEMilNOB.TabIndex = 144
        Me.cbEMilNOB.UseVisualStyleBackColor = True
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(135, 1251)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(195, 15)
        Me.Label263.TabIndex = 152
        Me.Label263.Text = "- Poor self-control; conduct resulting in"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(715, 1281)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(164, 15)
        Me.Label264.TabIndex = 167
        Me.Label264.Text = "- Exemplifies Navy Core Values:"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(135, 1265)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(105, 15)
        Me.Label265.TabIndex = 153
        Me.Label265.Text = "  disciplinary action."
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(715, 1266)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(160, 15)
        Me.Label266.TabIndex = 166
        Me.Label266.Text = "- A leader in physical readiness."
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(357, 1266)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(14, 15)
        Me.Label267.TabIndex = 155
        Me.Label267.Text = "- "
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(715, 1251)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(184, 15)
        Me.Label268.TabIndex = 165
        Me.Label268.Text = "- Model of conduct, on and off duty."
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(357, 1296)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(14, 15)
        Me.Label269.TabIndex = 156
        Me.Label269.Text = "- "
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(715, 1237)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(170, 15)
        Me.Label270.TabIndex = 164
        Me.Label270.Text = "- Exemplary personal appearance."
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(413, 1237)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(161, 15)
        Me.Label271.TabIndex = 157
        Me.Label271.Text = "- Excellent personal appearance."
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(650, 1296)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(14, 15)
        Me.Label272.TabIndex = 163
        Me.Label272.Text = "- "
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(413, 1251)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(176, 15)
        Me.Label273.TabIndex = 158
        Me.Label273.Text = "- Excellent conduct conscientiously"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(650, 1266)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(14, 15)
        Me.Label274.TabIndex = 162
        Me.Label274.Text = "- "
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(413, 1266)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(139, 15)
        Me.Label275.TabIndex = 159
        Me.Label275.Text = "  complies with regulations."
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(650, 1237)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(14, 15)
        Me.Label276.TabIndex = 161
        Me.Label276.Text = "- "
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(413, 1281)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(176, 15)
        Me.Label277.TabIndex = 160
        Me.Label277.Text = "- Complies with physical readiness"
        '
        'cbEEO2
        '
        Me.cbEEO2.AutoSize = True
        Me.cbEEO2.Location = New System.Drawing.Point(394, 1215)
        Me.cbEEO2.Name = "cbEEO2"
        Me.cbEEO2.Size = New System.Drawing.Size(15, 14)
        Me.cbEEO2.TabIndex = 144
        Me.cbEEO2.UseVisualStyleBackColor = True
        '
        'cbEEO5
        '
        Me.cbEEO5.AutoSize = True
        Me.cbEEO5.Location = New System.Drawing.Point(941, 1215)
        Me.cbEEO5.Name = "cbEEO5"
        Me.cbEEO5.Size = New System.Drawing.Size(15, 14)
        Me.cbEEO5.TabIndex = 146
        Me.cbEEO5.UseVisualStyleBackColor = True
        '
        'cbEEO4
        '
        Me.cbEEO4.AutoSize = True
        Me.cbEEO4.Location = New System.Drawing.Point(696, 1215)
        Me.cbEEO4.Name = "cbEEO4"
        Me.cbEEO4.Size = New System.Drawing.Size(15, 14)
        Me.cbEEO4.TabIndex = 147
        Me.cbEEO4.UseVisualStyleBackColor = True
        '
        'cbEEO3
        '
        Me.cbEEO3.AutoSize = True
        Me.cbEEO3.Location = New System.Drawing.Point(631, 1215)
        Me.cbEEO3.Name = "cbEEO3"
        Me.cbEEO3.Size = New System.Drawing.Size(15, 14)
        Me.cbEEO3.TabIndex = 171
        Me.cbEEO3.UseVisualStyleBackColor = True
        '
        'cbEEO1
        '
        Me.cbEEO1.AutoSize = True
        Me.cbEEO1.Location = New System.Drawing.Point(338, 1215)
        Me.cbEEO1.Name = "cbEEO1"
        Me.cbEEO1.Size = New System.Drawing.Size(15, 14)
        Me.cbEEO1.TabIndex = 170
        Me.cbEEO1.UseVisualStyleBackColor = True
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(77, 1214)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(33, 15)
        Me.Label278.TabIndex = 169
        Me.Label278.Text = "NOB"
        '
        'cbEEONOB
        '
        Me.cbEEONOB.AutoSize = True
        Me.cbEEONOB.Location = New System.Drawing.Point(116, 1215)
        Me.cbEEONOB.Name = "cbEEONOB"
        Me.cbEEONOB.Size = New System.Drawing.Size(15, 14)
        Me.cbEEONOB.TabIndex = 145
        Me.cbEEONOB.UseVisualStyleBackColor = True
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(650, 1126)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(14, 15)
        Me.Label279.TabIndex = 164
        Me.Label279.Text = "- "
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(650, 1096)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(14, 15)
        Me.Label280.TabIndex = 163
        Me.Label280.Text = "- "
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(650, 1067)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(14, 15)
        Me.Label281.TabIndex = 162
        Me.Label281.Text = "- "
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(357, 1126)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(14, 15)
        Me.Label282.TabIndex = 157
        Me.Label282.Text = "- "
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(357, 1096)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(14, 15)
        Me.Label283.TabIndex = 156
        Me.Label283.Text = "- "
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(357, 1067)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(14, 15)
        Me.Label284.TabIndex = 155
        Me.Label284.Text = "- "
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(135, 1109)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(155, 15)
        Me.Label285.TabIndex = 154
        Me.Label285.Text = "  development of subordinates."
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(135, 1081)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(100, 15)
        Me.Label286.TabIndex = 153
        Me.Label286.Text = "  reinlistment goals."
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(135, 1067)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(190, 15)
        Me.Label287.TabIndex = 152
        Me.Label287.Text = "- Actions counter to Navy's retention/"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(4, 1111)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(106, 15)
        Me.Label288.TabIndex = 151
        Me.Label288.Text = "CLIMATE/EQUAL"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(4, 1096)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(118, 15)
        Me.Label289.TabIndex = 150
        Me.Label289.Text = "ORGANIZATIONAL"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(4, 1081)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(95, 15)
        Me.Label290.TabIndex = 149
        Me.Label290.Text = "COMMAND OR"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(4, 1067)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(22, 15)
        Me.Label291.TabIndex = 148
        Me.Label291.Text = "35."
        '
        'cbEQual2
        '
        Me.cbEQual2.AutoSize = True
        Me.cbEQual2.Location = New System.Drawing.Point(394, 1041)
        Me.cbEQual2.Name = "cbEQual2"
        Me.cbEQual2.Size = New System.Drawing.Size(15, 14)
        Me.cbEQual2.TabIndex = 106
        Me.cbEQual2.UseVisualStyleBackColor = True
        '
        'cbEProf2
        '
        Me.cbEProf2.AutoSize = True
        Me.cbEProf2.Location = New System.Drawing.Point(394, 876)
        Me.cbEProf2.Name = "cbEProf2"
        Me.cbEProf2.Size = New System.Drawing.Size(15, 14)
        Me.cbEProf2.TabIndex = 143
        Me.cbEProf2.UseVisualStyleBackColor = True
        '
        'cbEQual5
        '
        Me.cbEQual5.AutoSize = True
        Me.cbEQual5.Location = New System.Drawing.Point(941, 1041)
        Me.cbEQual5.Name = "cbEQual5"
        Me.cbEQual5.Size = New System.Drawing.Size(15, 14)
        Me.cbEQual5.TabIndex = 108
        Me.cbEQual5.UseVisualStyleBackColor = True
        '
        'cbEQual4
        '
        Me.cbEQual4.AutoSize = True
        Me.cbEQual4.Location = New System.Drawing.Point(696, 1041)
        Me.cbEQual4.Name = "cbEQual4"
        Me.cbEQual4.Size = New System.Drawing.Size(15, 14)
        Me.cbEQual4.TabIndex = 109
        Me.cbEQual4.UseVisualStyleBackColor = True
        '
        'cbEQual3
        '
        Me.cbEQual3.AutoSize = True
        Me.cbEQual3.Location = New System.Drawing.Point(631, 1041)
        Me.cbEQual3.Name = "cbEQual3"
        Me.cbEQual3.Size = New System.Drawing.Size(15, 14)
        Me.cbEQual3.TabIndex = 142
        Me.cbEQual3.UseVisualStyleBackColor = True
        '
        'cbEQual1
        '
        Me.cbEQual1.AutoSize = True
        Me.cbEQual1.Location = New System.Drawing.Point(338, 1041)
        Me.cbEQual1.Name = "cbEQual1"
        Me.cbEQual1.Size = New System.Drawing.Size(15, 14)
        Me.cbEQual1.TabIndex = 141
        Me.cbEQual1.UseVisualStyleBackColor = True
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(77, 1040)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(33, 15)
        Me.Label292.TabIndex = 140
        Me.Label292.Text = "NOB"
        '
        'cbEQualNOB
        '
        Me.cbEQualNOB.AutoSize = True
        Me.cbEQualNOB.Location = New System.Drawing.Point(116, 1041)
        Me.cbEQualNOB.Name = "cbEQualNOB"
        Me.cbEQualNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbEQualNOB.TabIndex = 107
        Me.cbEQualNOB.UseVisualStyleBackColor = True
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(715, 954)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(118, 15)
        Me.Label293.TabIndex = 137
        Me.Label293.Text = "- Maximizes resources."
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(715, 939)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(92, 15)
        Me.Label294.TabIndex = 136
        Me.Label294.Text = "  rework required."
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(715, 924)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(205, 15)
        Me.Label295.TabIndex = 135
        Me.Label295.Text = "- Always produces exceptional work. No"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(715, 910)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(121, 15)
        Me.Label296.TabIndex = 134
        Me.Label296.Text = "- Needs no supervision."
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(650, 969)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(14, 15)
        Me.Label297.TabIndex = 133
        Me.Label297.Text = "- "
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.Location = New System.Drawing.Point(650, 939)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(14, 15)
        Me.Label298.TabIndex = 132
        Me.Label298.Text = "- "
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(650, 910)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(14, 15)
        Me.Label299.TabIndex = 131
        Me.Label299.Text = "- "
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(413, 954)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(141, 15)
        Me.Label300.TabIndex = 128
        Me.Label300.Text = "- Uses resources efficiently."
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.Location = New System.Drawing.Point(413, 939)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(94, 15)
        Me.Label301.TabIndex = 127
        Me.Label301.Text = "  resulting rework."
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(413, 924)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(201, 15)
        Me.Label302.TabIndex = 126
        Me.Label302.Text = "- Produces quality work. Few errors and"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.Location = New System.Drawing.Point(413, 910)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(131, 15)
        Me.Label303.TabIndex = 125
        Me.Label303.Text = "- Needs little supervision."
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(357, 969)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(14, 15)
        Me.Label304.TabIndex = 124
        Me.Label304.Text = "- "
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(357, 939)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(14, 15)
        Me.Label305.TabIndex = 123
        Me.Label305.Text = "- "
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(357, 910)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(14, 15)
        Me.Label306.TabIndex = 122
        Me.Label306.Text = "- "
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(135, 954)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(121, 15)
        Me.Label307.TabIndex = 118
        Me.Label307.Text = "- Wasteful of resources."
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(135, 924)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(175, 15)
        Me.Label308.TabIndex = 117
        Me.Label308.Text = "- Product frequently needs rework."
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(135, 910)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(153, 15)
        Me.Label309.TabIndex = 116
        Me.Label309.Text = "- Needs excessive supervision."
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(5, 954)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(109, 15)
        Me.Label310.TabIndex = 113
        Me.Label310.Text = "value of end product."
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(5, 939)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(93, 15)
        Me.Label311.TabIndex = 112
        Me.Label311.Text = "Standard of work;"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(5, 924)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(123, 15)
        Me.Label312.TabIndex = 111
        Me.Label312.Text = "QUALITY OF WORK."
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(5, 910)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(22, 15)
        Me.Label313.TabIndex = 110
        Me.Label313.Text = "34."
        '
        'cbEProf5
        '
        Me.cbEProf5.AutoSize = True
        Me.cbEProf5.Location = New System.Drawing.Point(941, 876)
        Me.cbEProf5.Name = "cbEProf5"
        Me.cbEProf5.Size = New System.Drawing.Size(15, 14)
        Me.cbEProf5.TabIndex = 40
        Me.cbEProf5.UseVisualStyleBackColor = True
        '
        'cbEProf4
        '
        Me.cbEProf4.AutoSize = True
        Me.cbEProf4.Location = New System.Drawing.Point(696, 876)
        Me.cbEProf4.Name = "cbEProf4"
        Me.cbEProf4.Size = New System.Drawing.Size(15, 14)
        Me.cbEProf4.TabIndex = 40
        Me.cbEProf4.UseVisualStyleBackColor = True
        '
        'cbEProf3
        '
        Me.cbEProf3.AutoSize = True
        Me.cbEProf3.Location = New System.Drawing.Point(631, 876)
        Me.cbEProf3.Name = "cbEProf3"
        Me.cbEProf3.Size = New System.Drawing.Size(15, 14)
        Me.cbEProf3.TabIndex = 106
        Me.cbEProf3.UseVisualStyleBackColor = True
        '
        'cbEProf1
        '
        Me.cbEProf1.AutoSize = True
        Me.cbEProf1.Location = New System.Drawing.Point(338, 876)
        Me.cbEProf1.Name = "cbEProf1"
        Me.cbEProf1.Size = New System.Drawing.Size(15, 14)
        Me.cbEProf1.TabIndex = 105
        Me.cbEProf1.UseVisualStyleBackColor = True
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(77, 875)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(33, 15)
        Me.Label314.TabIndex = 104
        Me.Label314.Text = "NOB"
        '
        'cbEProfNOB
        '
        Me.cbEProfNOB.AutoSize = True
        Me.cbEProfNOB.Location = New System.Drawing.Point(116, 876)
        Me.cbEProfNOB.Name = "cbEProfNOB"
        Me.cbEProfNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbEProfNOB.TabIndex = 39
        Me.cbEProfNOB.UseVisualStyleBackColor = True
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(715, 819)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(119, 15)
        Me.Label315.TabIndex = 102
        Me.Label315.Text = "  early/with distinction."
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(715, 804)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(200, 15)
        Me.Label316.TabIndex = 103
        Me.Label316.Text = "- Meets advancement/PQS requirements"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(715, 789)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(106, 15)
        Me.Label317.TabIndex = 101
        Me.Label317.Text = "  technical problems."
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(715, 774)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(176, 15)
        Me.Label318.TabIndex = 100
        Me.Label318.Text = "- Uses knowledge to solve complex"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(715, 759)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(129, 15)
        Me.Label319.TabIndex = 99
        Me.Label319.Text = "  for technical knowledge."
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(715, 745)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(189, 15)
        Me.Label320.TabIndex = 98
        Me.Label320.Text = "- Recognized expert, sought out by all"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(650, 804)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(14, 15)
        Me.Label321.TabIndex = 97
        Me.Label321.Text = "- "
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(650, 774)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(14, 15)
        Me.Label322.TabIndex = 96
        Me.Label322.Text = "- "
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(650, 745)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(14, 15)
        Me.Label323.TabIndex = 95
        Me.Label323.Text = "- "
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(413, 819)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(37, 15)
        Me.Label324.TabIndex = 93
        Me.Label324.Text = "  time."
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(413, 804)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(215, 15)
        Me.Label325.TabIndex = 94
        Me.Label325.Text = "- Meets advancement/PQS requirements on"
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(413, 789)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(98, 15)
        Me.Label326.TabIndex = 92
        Me.Label326.Text = "  accomplish tasks."
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(413, 774)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(159, 15)
        Me.Label327.TabIndex = 91
        Me.Label327.Text = "- Reliably applies knowledge to"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(413, 759)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(98, 15)
        Me.Label328.TabIndex = 90
        Me.Label328.Text = "  specialty and job."
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(413, 745)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(187, 15)
        Me.Label329.TabIndex = 89
        Me.Label329.Text = "- Strong working knowledge of rating,"
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(357, 804)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(14, 15)
        Me.Label330.TabIndex = 88
        Me.Label330.Text = "- "
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(357, 774)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(14, 15)
        Me.Label331.TabIndex = 87
        Me.Label331.Text = "- "
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(357, 745)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(14, 15)
        Me.Label332.TabIndex = 86
        Me.Label332.Text = "- "
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(135, 819)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(78, 15)
        Me.Label333.TabIndex = 84
        Me.Label333.Text = "  requirements."
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(135, 804)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(166, 15)
        Me.Label334.TabIndex = 85
        Me.Label334.Text = "- Fails to meet advancement/PQS"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(135, 789)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(98, 15)
        Me.Label335.TabIndex = 83
        Me.Label335.Text = "  routine problems."
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(135, 774)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(188, 15)
        Me.Label336.TabIndex = 82
        Me.Label336.Text = "- Unable to apply knowledge to solve"
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(135, 759)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(44, 15)
        Me.Label337.TabIndex = 81
        Me.Label337.Text = "  or job."
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(135, 745)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(204, 15)
        Me.Label338.TabIndex = 80
        Me.Label338.Text = "- Marginal knowledge of rating, specialty"
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(4, 819)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(64, 15)
        Me.Label339.TabIndex = 79
        Me.Label339.Text = "application."
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(4, 804)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(68, 15)
        Me.Label340.TabIndex = 79
        Me.Label340.Text = "and practical"
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(4, 789)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(107, 15)
        Me.Label341.TabIndex = 78
        Me.Label341.Text = "Technical knowledge"
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(4, 774)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(87, 15)
        Me.Label342.TabIndex = 77
        Me.Label342.Text = "KNOWLEDGE:"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(4, 759)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(95, 15)
        Me.Label343.TabIndex = 76
        Me.Label343.Text = "PROFESSIONAL"
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(4, 745)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(22, 15)
        Me.Label344.TabIndex = 60
        Me.Label344.Text = "33."
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(740, 716)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(160, 16)
        Me.Label345.TabIndex = 75
        Me.Label345.Text = "Greatly Exceeds Standards"
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(802, 698)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(26, 16)
        Me.Label346.TabIndex = 74
        Me.Label346.Text = "5.0"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(650, 723)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(64, 16)
        Me.Label347.TabIndex = 73
        Me.Label347.Text = "Standards"
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(658, 708)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(44, 16)
        Me.Label348.TabIndex = 72
        Me.Label348.Text = "Above"
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(665, 692)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(26, 16)
        Me.Label349.TabIndex = 71
        Me.Label349.Text = "4.0"
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(469, 716)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(102, 16)
        Me.Label350.TabIndex = 70
        Me.Label350.Text = "Meets Standards"
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(501, 698)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(26, 16)
        Me.Label351.TabIndex = 69
        Me.Label351.Text = "3.0"
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(357, 723)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(55, 16)
        Me.Label352.TabIndex = 68
        Me.Label352.Text = "gressing"
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(368, 708)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(33, 16)
        Me.Label353.TabIndex = 67
        Me.Label353.Text = "Pro-"
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(369, 692)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(26, 16)
        Me.Label354.TabIndex = 66
        Me.Label354.Text = "2.0"
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(170, 716)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(103, 16)
        Me.Label355.TabIndex = 65
        Me.Label355.Text = "Below Standards"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(202, 698)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(33, 16)
        Me.Label356.TabIndex = 64
        Me.Label356.Text = "1.0*"
        '
    End Sub
#End Region
End Class
