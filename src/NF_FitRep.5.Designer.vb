Partial Class NF_FitRep
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label247
        '
        Me.Label247.Location = New System.Drawing.Point(357, 1448)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(14, 15)
        Me.Label247.TabIndex = 156
        Me.Label247.Text = "- "
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(715, 1390)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(212, 15)
        Me.Label248.TabIndex = 164
        Me.Label248.Text = "- Develops innovative ways to accomplish"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(413, 1390)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(157, 15)
        Me.Label249.TabIndex = 157
        Me.Label249.Text = "- Takes initiative to meet goals."
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(650, 1448)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(14, 15)
        Me.Label250.TabIndex = 163
        Me.Label250.Text = "- "
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(413, 1419)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(150, 15)
        Me.Label251.TabIndex = 158
        Me.Label251.Text = "- Plans/prioritizes effectively."
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(650, 1419)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(14, 15)
        Me.Label252.TabIndex = 162
        Me.Label252.Text = "- "
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(413, 1448)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(175, 15)
        Me.Label253.TabIndex = 159
        Me.Label253.Text = "- Maintains high state of readiness."
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(650, 1390)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(14, 15)
        Me.Label254.TabIndex = 161
        Me.Label254.Text = "- "
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(413, 1477)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(139, 15)
        Me.Label255.TabIndex = 160
        Me.Label255.Text = "- Always gets the job done."
        '
        'cbFTeam2
        '
        Me.cbFTeam2.AutoSize = True
        Me.cbFTeam2.Location = New System.Drawing.Point(394, 1368)
        Me.cbFTeam2.Name = "cbFTeam2"
        Me.cbFTeam2.Size = New System.Drawing.Size(15, 14)
        Me.cbFTeam2.TabIndex = 143
        Me.cbFTeam2.UseVisualStyleBackColor = True
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(357, 1237)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(14, 15)
        Me.Label256.TabIndex = 154
        Me.Label256.Text = "- "
        '
        'cbFTeam5
        '
        Me.cbFTeam5.AutoSize = True
        Me.cbFTeam5.Location = New System.Drawing.Point(941, 1368)
        Me.cbFTeam5.Name = "cbFTeam5"
        Me.cbFTeam5.Size = New System.Drawing.Size(15, 14)
        Me.cbFTeam5.TabIndex = 145
        Me.cbFTeam5.UseVisualStyleBackColor = True
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(4, 1237)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(22, 15)
        Me.Label257.TabIndex = 147
        Me.Label257.Text = "36."
        '
        'cbFTeam4
        '
        Me.cbFTeam4.AutoSize = True
        Me.cbFTeam4.Location = New System.Drawing.Point(696, 1368)
        Me.cbFTeam4.Name = "cbFTeam4"
        Me.cbFTeam4.Size = New System.Drawing.Size(15, 14)
        Me.cbFTeam4.TabIndex = 146
        Me.cbFTeam4.UseVisualStyleBackColor = True
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(4, 1082)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(127, 15)
        Me.Label258.TabIndex = 148
        Me.Label258.Text = "MILITARY BEARING/"
        '
        'cbFTeam3
        '
        Me.cbFTeam3.AutoSize = True
        Me.cbFTeam3.Location = New System.Drawing.Point(631, 1368)
        Me.cbFTeam3.Name = "cbFTeam3"
        Me.cbFTeam3.Size = New System.Drawing.Size(15, 14)
        Me.cbFTeam3.TabIndex = 170
        Me.cbFTeam3.UseVisualStyleBackColor = True
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(4, 1097)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(84, 15)
        Me.Label259.TabIndex = 149
        Me.Label259.Text = "CHARACTER:"
        '
        'cbFTeam1
        '
        Me.cbFTeam1.AutoSize = True
        Me.cbFTeam1.Location = New System.Drawing.Point(338, 1368)
        Me.cbFTeam1.Name = "cbFTeam1"
        Me.cbFTeam1.Size = New System.Drawing.Size(15, 14)
        Me.cbFTeam1.TabIndex = 169
        Me.cbFTeam1.UseVisualStyleBackColor = True
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(4, 1112)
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
        Me.Label262.Location = New System.Drawing.Point(135, 1068)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(208, 15)
        Me.Label262.TabIndex = 151
        Me.Label262.Text = "- Consistently unsatisfactory appearance."
        '
        'cbFTeamNOB
        '
        Me.cbFTeamNOB.AutoSize = True
        Me.cbFTeamNOB.Location = New System.Drawing.Point(116, 1368)
        Me.cbFTeamNOB.Name = "cbFTeamNOB"
        Me.cbFTeamNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbFTeamNOB.TabIndex = 144
        Me.cbFTeamNOB.UseVisualStyleBackColor = True
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(135, 1082)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(192, 15)
        Me.Label263.TabIndex = 152
        Me.Label263.Text = "- Unsatisfactory demeanor or conduct."
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(715, 1124)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(164, 15)
        Me.Label264.TabIndex = 167
        Me.Label264.Text = "- Exemplifies Navy Core Values:"
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(715, 1097)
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
        Me.Label268.Location = New System.Drawing.Point(715, 1082)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(183, 15)
        Me.Label268.TabIndex = 165
        Me.Label268.Text = "- Exemplary representative of Navy."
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
        Me.Label270.Location = New System.Drawing.Point(715, 1068)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(170, 15)
        Me.Label270.TabIndex = 164
        Me.Label270.Text = "- Exemplary personal appearance."
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(413, 1068)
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
        Me.Label273.Location = New System.Drawing.Point(413, 1082)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(163, 15)
        Me.Label273.TabIndex = 158
        Me.Label273.Text = "- Excellent demeanor or conduct."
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
        Me.Label277.Location = New System.Drawing.Point(413, 1096)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(176, 15)
        Me.Label277.TabIndex = 160
        Me.Label277.Text = "- Complies with physical readiness"
        '
        'cbFMIL2
        '
        Me.cbFMIL2.AutoSize = True
        Me.cbFMIL2.Location = New System.Drawing.Point(394, 1215)
        Me.cbFMIL2.Name = "cbFMIL2"
        Me.cbFMIL2.Size = New System.Drawing.Size(15, 14)
        Me.cbFMIL2.TabIndex = 144
        Me.cbFMIL2.UseVisualStyleBackColor = True
        '
        'cbFMIL5
        '
        Me.cbFMIL5.AutoSize = True
        Me.cbFMIL5.Location = New System.Drawing.Point(941, 1215)
        Me.cbFMIL5.Name = "cbFMIL5"
        Me.cbFMIL5.Size = New System.Drawing.Size(15, 14)
        Me.cbFMIL5.TabIndex = 146
        Me.cbFMIL5.UseVisualStyleBackColor = True
        '
        'cbFMIL4
        '
        Me.cbFMIL4.AutoSize = True
        Me.cbFMIL4.Location = New System.Drawing.Point(696, 1215)
        Me.cbFMIL4.Name = "cbFMIL4"
        Me.cbFMIL4.Size = New System.Drawing.Size(15, 14)
        Me.cbFMIL4.TabIndex = 147
        Me.cbFMIL4.UseVisualStyleBackColor = True
        '
        'cbFMIL3
        '
        Me.cbFMIL3.AutoSize = True
        Me.cbFMIL3.Location = New System.Drawing.Point(631, 1215)
        Me.cbFMIL3.Name = "cbFMIL3"
        Me.cbFMIL3.Size = New System.Drawing.Size(15, 14)
        Me.cbFMIL3.TabIndex = 171
        Me.cbFMIL3.UseVisualStyleBackColor = True
        '
        'cbFMIL1
        '
        Me.cbFMIL1.AutoSize = True
        Me.cbFMIL1.Location = New System.Drawing.Point(338, 1215)
        Me.cbFMIL1.Name = "cbFMIL1"
        Me.cbFMIL1.Size = New System.Drawing.Size(15, 14)
        Me.cbFMIL1.TabIndex = 170
        Me.cbFMIL1.UseVisualStyleBackColor = True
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
        'cbFMILNOB
        '
        Me.cbFMILNOB.AutoSize = True
        Me.cbFMILNOB.Location = New System.Drawing.Point(116, 1215)
        Me.cbFMILNOB.Name = "cbFMILNOB"
        Me.cbFMILNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbFMILNOB.TabIndex = 145
        Me.cbFMILNOB.UseVisualStyleBackColor = True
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
        Me.Label285.Location = New System.Drawing.Point(135, 951)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(155, 15)
        Me.Label285.TabIndex = 154
        Me.Label285.Text = "  development of subordinates."
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(135, 923)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(100, 15)
        Me.Label286.TabIndex = 153
        Me.Label286.Text = "  reinlistment goals."
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(135, 909)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(190, 15)
        Me.Label287.TabIndex = 152
        Me.Label287.Text = "- Actions counter to Navy's retention/"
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
        'cbFEO2
        '
        Me.cbFEO2.AutoSize = True
        Me.cbFEO2.Location = New System.Drawing.Point(394, 1041)
        Me.cbFEO2.Name = "cbFEO2"
        Me.cbFEO2.Size = New System.Drawing.Size(15, 14)
        Me.cbFEO2.TabIndex = 106
        Me.cbFEO2.UseVisualStyleBackColor = True
        '
        'cbFProf2
        '
        Me.cbFProf2.AutoSize = True
        Me.cbFProf2.Location = New System.Drawing.Point(394, 876)
        Me.cbFProf2.Name = "cbFProf2"
        Me.cbFProf2.Size = New System.Drawing.Size(15, 14)
        Me.cbFProf2.TabIndex = 143
        Me.cbFProf2.UseVisualStyleBackColor = True
        '
        'cbFEO5
        '
        Me.cbFEO5.AutoSize = True
        Me.cbFEO5.Location = New System.Drawing.Point(941, 1041)
        Me.cbFEO5.Name = "cbFEO5"
        Me.cbFEO5.Size = New System.Drawing.Size(15, 14)
        Me.cbFEO5.TabIndex = 108
        Me.cbFEO5.UseVisualStyleBackColor = True
        '
        'cbFEO4
        '
        Me.cbFEO4.AutoSize = True
        Me.cbFEO4.Location = New System.Drawing.Point(696, 1041)
        Me.cbFEO4.Name = "cbFEO4"
        Me.cbFEO4.Size = New System.Drawing.Size(15, 14)
        Me.cbFEO4.TabIndex = 109
        Me.cbFEO4.UseVisualStyleBackColor = True
        '
        'cbFEO3
        '
        Me.cbFEO3.AutoSize = True
        Me.cbFEO3.Location = New System.Drawing.Point(631, 1041)
        Me.cbFEO3.Name = "cbFEO3"
        Me.cbFEO3.Size = New System.Drawing.Size(15, 14)
        Me.cbFEO3.TabIndex = 142
        Me.cbFEO3.UseVisualStyleBackColor = True
        '
        'cbFEO1
        '
        Me.cbFEO1.AutoSize = True
        Me.cbFEO1.Location = New System.Drawing.Point(338, 1041)
        Me.cbFEO1.Name = "cbFEO1"
        Me.cbFEO1.Size = New System.Drawing.Size(15, 14)
        Me.cbFEO1.TabIndex = 141
        Me.cbFEO1.UseVisualStyleBackColor = True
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
        'cbFEONOB
        '
        Me.cbFEONOB.AutoSize = True
        Me.cbFEONOB.Location = New System.Drawing.Point(116, 1041)
        Me.cbFEONOB.Name = "cbFEONOB"
        Me.cbFEONOB.Size = New System.Drawing.Size(15, 14)
        Me.cbFEONOB.TabIndex = 107
        Me.cbFEONOB.UseVisualStyleBackColor = True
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
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(5, 954)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(106, 15)
        Me.Label310.TabIndex = 113
        Me.Label310.Text = "CLIMATE/EQUAL"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(5, 939)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(118, 15)
        Me.Label311.TabIndex = 112
        Me.Label311.Text = "ORGANIZATIONAL"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(5, 924)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(95, 15)
        Me.Label312.TabIndex = 111
        Me.Label312.Text = "COMMAND OR"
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
        'cbFProf5
        '
        Me.cbFProf5.AutoSize = True
        Me.cbFProf5.Location = New System.Drawing.Point(941, 876)
        Me.cbFProf5.Name = "cbFProf5"
        Me.cbFProf5.Size = New System.Drawing.Size(15, 14)
        Me.cbFProf5.TabIndex = 40
        Me.cbFProf5.UseVisualStyleBackColor = True
        '
        'cbFProf4
        '
        Me.cbFProf4.AutoSize = True
        Me.cbFProf4.Location = New System.Drawing.Point(696, 876)
        Me.cbFProf4.Name = "cbFProf4"
        Me.cbFProf4.Size = New System.Drawing.Size(15, 14)
        Me.cbFProf4.TabIndex = 40
        Me.cbFProf4.UseVisualStyleBackColor = True
        '
        'cbFProf3
        '
        Me.cbFProf3.AutoSize = True
        Me.cbFProf3.Location = New System.Drawing.Point(631, 876)
        Me.cbFProf3.Name = "cbFProf3"
        Me.cbFProf3.Size = New System.Drawing.Size(15, 14)
        Me.cbFProf3.TabIndex = 106
        Me.cbFProf3.UseVisualStyleBackColor = True
        '
        'cbFProf1
        '
        Me.cbFProf1.AutoSize = True
        Me.cbFProf1.Location = New System.Drawing.Point(338, 876)
        Me.cbFProf1.Name = "cbFProf1"
        Me.cbFProf1.Size = New System.Drawing.Size(15, 14)
        Me.cbFProf1.TabIndex = 105
        Me.cbFProf1.UseVisualStyleBackColor = True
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
        'cbFProfNOB
        '
        Me.cbFProfNOB.AutoSize = True
        Me.cbFProfNOB.Location = New System.Drawing.Point(116, 876)
        Me.cbFProfNOB.Name = "cbFProfNOB"
        Me.cbFProfNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbFProfNOB.TabIndex = 39
        Me.cbFProfNOB.UseVisualStyleBackColor = True
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(715, 819)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(80, 15)
        Me.Label315.TabIndex = 102
        Me.Label315.Text = "  qualifications."
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(715, 804)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(165, 15)
        Me.Label316.TabIndex = 103
        Me.Label316.Text = "- Achieves early/highly advanced"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(715, 789)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(136, 15)
        Me.Label317.TabIndex = 101
        Me.Label317.Text = "  executes innovative ideas."
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(715, 774)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(183, 15)
        Me.Label318.TabIndex = 100
        Me.Label318.Text = "- Exceptionally skilled, develops and"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(715, 759)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(102, 15)
        Me.Label319.TabIndex = 99
        Me.Label319.Text = "  difficult problems."
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(715, 745)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(206, 15)
        Me.Label320.TabIndex = 98
        Me.Label320.Text = "- Recognized expert, sought after to solve"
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
        Me.Label324.Size = New System.Drawing.Size(80, 15)
        Me.Label324.TabIndex = 93
        Me.Label324.Text = "  qualifications."
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(413, 804)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(209, 15)
        Me.Label325.TabIndex = 94
        Me.Label325.Text = "- Steadily improves skills, achieves timely"
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(413, 789)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(64, 15)
        Me.Label326.TabIndex = 92
        Me.Label326.Text = "  new tasks."
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(413, 774)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(207, 15)
        Me.Label327.TabIndex = 91
        Me.Label327.Text = "- Competently performs both routine and"
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(413, 745)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(198, 15)
        Me.Label329.TabIndex = 89
        Me.Label329.Text = "- Has thorough professional knowledge."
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
        Me.Label333.Size = New System.Drawing.Size(152, 15)
        Me.Label333.TabIndex = 84
        Me.Label333.Text = "  achieve timely qualifications."
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(135, 804)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(176, 15)
        Me.Label334.TabIndex = 85
        Me.Label334.Text = "- Fails to develop professionally or"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(135, 774)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(139, 15)
        Me.Label336.TabIndex = 82
        Me.Label336.Text = "- Cannot apply basic skills."
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(135, 759)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(109, 15)
        Me.Label337.TabIndex = 81
        Me.Label337.Text = "  perform effectively."
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(135, 745)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(198, 15)
        Me.Label338.TabIndex = 80
        Me.Label338.Text = "- Lacks basic professional knowledge to"
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(4, 819)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(74, 15)
        Me.Label339.TabIndex = 79
        Me.Label339.Text = "qualifications."
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(4, 804)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(85, 15)
        Me.Label340.TabIndex = 79
        Me.Label340.Text = "proficiency, and"
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(4, 789)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(120, 15)
        Me.Label341.TabIndex = 78
        Me.Label341.Text = "Professional knowledge"
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(4, 774)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(73, 15)
        Me.Label342.TabIndex = 77
        Me.Label342.Text = "EXPERTISE:"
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
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(29, 716)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(57, 16)
        Me.Label357.TabIndex = 63
        Me.Label357.Text = "TRAITS"
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(10, 698)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(108, 16)
        Me.Label358.TabIndex = 54
        Me.Label358.Text = "PERFORMANCE"
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(4, 664)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(838, 16)
        Me.Label359.TabIndex = 62
        Me.Label359.Text = "standards; 4.0 - Exceeds most 3.0 standards; 5.0 - meets overall criteria and most" & _
            " of the specific standards for 5.0. Standards are not all inclusive."
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.Location = New System.Drawing.Point(4, 647)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(912, 16)
        Me.Label360.TabIndex = 61
        Me.Label360.Text = "PERFORMANCE TRAITS: 1.0 - Below standards/not progressing or UNSAT in any one sta" & _
            "ndard; 2.0 - Does not yet meet all 3.0 standards; 3.0 - Meets all 3.0"
        '
        'Label361
        '
        Me.Label361.AutoSize = True
    End Sub

End Class
