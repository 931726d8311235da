Partial Class NF_FitRep
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(413, 197)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(161, 15)
        Me.Label66.TabIndex = 266
        Me.Label66.Text = "  improvements and efficiencies."
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(413, 169)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(77, 15)
        Me.Label67.TabIndex = 265
        Me.Label67.Text = "  subordinates."
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(413, 155)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(233, 15)
        Me.Label68.TabIndex = 264
        Me.Label68.Text = "- Effectively stimulates growth/development in"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(135, 282)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(195, 15)
        Me.Label37.TabIndex = 263
        Me.Label37.Text = "- Tolerates hazards or unsafe practices."
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(135, 254)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 15)
        Me.Label38.TabIndex = 262
        Me.Label38.Text = "  stress."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(135, 268)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(140, 15)
        Me.Label39.TabIndex = 261
        Me.Label39.Text = "- Inadequate communicator."
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(135, 240)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(192, 15)
        Me.Label40.TabIndex = 260
        Me.Label40.Text = "- Lacks ability to cope with or tolerate"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(135, 226)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(167, 15)
        Me.Label41.TabIndex = 259
        Me.Label41.Text = "  to command mission and vision."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(135, 211)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(194, 15)
        Me.Label27.TabIndex = 258
        Me.Label27.Text = "- Does not set or achieve goals relevant"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(135, 183)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(180, 15)
        Me.Label28.TabIndex = 257
        Me.Label28.Text = "- Fails to organize, creates problems"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(135, 197)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(94, 15)
        Me.Label29.TabIndex = 256
        Me.Label29.Text = "  for subordinates."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(135, 169)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(90, 15)
        Me.Label30.TabIndex = 255
        Me.Label30.Text = "  of subordinates."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(135, 155)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(208, 15)
        Me.Label31.TabIndex = 254
        Me.Label31.Text = "- Neglects growth/development or welfare"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 214)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 15)
        Me.Label17.TabIndex = 253
        Me.Label17.Text = "to accomplish goals."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 199)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 15)
        Me.Label18.TabIndex = 252
        Me.Label18.Text = "and developing others"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(4, 184)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(116, 15)
        Me.Label19.TabIndex = 251
        Me.Label19.Text = "Organizing, motivating"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(4, 169)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(83, 15)
        Me.Label20.TabIndex = 250
        Me.Label20.Text = "LEADERSHIP:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(4, 155)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 15)
        Me.Label21.TabIndex = 249
        Me.Label21.Text = "38."
        '
        'cbFTAC5
        '
        Me.cbFTAC5.AutoSize = True
        Me.cbFTAC5.Location = New System.Drawing.Point(941, 551)
        Me.cbFTAC5.Name = "cbFTAC5"
        Me.cbFTAC5.Size = New System.Drawing.Size(15, 14)
        Me.cbFTAC5.TabIndex = 10
        Me.cbFTAC5.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(715, 455)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(179, 15)
        Me.Label22.TabIndex = 247
        Me.Label22.Text = "  above others in warfare knowledge"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(715, 427)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 15)
        Me.Label23.TabIndex = 246
        Me.Label23.Text = "- Innovatively employs ship(s),"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(715, 441)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(180, 15)
        Me.Label24.TabIndex = 245
        Me.Label24.Text = "  aircraft, or weapons systems. Well"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(715, 413)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(127, 15)
        Me.Label25.TabIndex = 244
        Me.Label25.Text = "  for rank and experience."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(715, 399)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(181, 15)
        Me.Label26.TabIndex = 243
        Me.Label26.Text = "- Fully qualified at appropriate level"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(413, 458)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(190, 15)
        Me.Label32.TabIndex = 237
        Me.Label32.Text = "  warfare knowledge and employment."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(413, 430)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(193, 15)
        Me.Label33.TabIndex = 236
        Me.Label33.Text = "- Capably employs ship(s), aircraft, or"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(413, 444)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(190, 15)
        Me.Label34.TabIndex = 235
        Me.Label34.Text = "  weapons systems. Equal to others in"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(413, 416)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(78, 15)
        Me.Label35.TabIndex = 234
        Me.Label35.Text = "  and expected."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(413, 402)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(172, 15)
        Me.Label36.TabIndex = 233
        Me.Label36.Text = "- Attains qualifications as required"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(135, 458)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(164, 15)
        Me.Label42.TabIndex = 227
        Me.Label42.Text = "- Below others in knowledge and"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(135, 430)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(170, 15)
        Me.Label43.TabIndex = 226
        Me.Label43.Text = "- Has difficulty in ship(s), aircraft"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(4, 452)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 15)
        Me.Label47.TabIndex = 222
        Me.Label47.Text = "officers only)"
        '
        'cbFTAC2
        '
        Me.cbFTAC2.AutoSize = True
        Me.cbFTAC2.Location = New System.Drawing.Point(394, 551)
        Me.cbFTAC2.Name = "cbFTAC2"
        Me.cbFTAC2.Size = New System.Drawing.Size(15, 14)
        Me.cbFTAC2.TabIndex = 7
        Me.cbFTAC2.UseVisualStyleBackColor = True
        '
        'cbFTAC4
        '
        Me.cbFTAC4.AutoSize = True
        Me.cbFTAC4.Location = New System.Drawing.Point(696, 551)
        Me.cbFTAC4.Name = "cbFTAC4"
        Me.cbFTAC4.Size = New System.Drawing.Size(15, 14)
        Me.cbFTAC4.TabIndex = 9
        Me.cbFTAC4.UseVisualStyleBackColor = True
        '
        'cbFTAC3
        '
        Me.cbFTAC3.AutoSize = True
        Me.cbFTAC3.Location = New System.Drawing.Point(631, 551)
        Me.cbFTAC3.Name = "cbFTAC3"
        Me.cbFTAC3.Size = New System.Drawing.Size(15, 14)
        Me.cbFTAC3.TabIndex = 8
        Me.cbFTAC3.UseVisualStyleBackColor = True
        '
        'cbFTAC1
        '
        Me.cbFTAC1.AutoSize = True
        Me.cbFTAC1.Location = New System.Drawing.Point(338, 551)
        Me.cbFTAC1.Name = "cbFTAC1"
        Me.cbFTAC1.Size = New System.Drawing.Size(15, 14)
        Me.cbFTAC1.TabIndex = 6
        Me.cbFTAC1.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(77, 550)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 15)
        Me.Label48.TabIndex = 219
        Me.Label48.Text = "NOB"
        '
        'cbFTACNOB
        '
        Me.cbFTACNOB.AutoSize = True
        Me.cbFTACNOB.Location = New System.Drawing.Point(116, 551)
        Me.cbFTACNOB.Name = "cbFTACNOB"
        Me.cbFTACNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbFTACNOB.TabIndex = 5
        Me.cbFTACNOB.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(650, 214)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(14, 15)
        Me.Label49.TabIndex = 218
        Me.Label49.Text = "- "
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(650, 184)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(14, 15)
        Me.Label50.TabIndex = 217
        Me.Label50.Text = "- "
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(650, 155)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(14, 15)
        Me.Label51.TabIndex = 216
        Me.Label51.Text = "- "
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(357, 214)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(14, 15)
        Me.Label52.TabIndex = 215
        Me.Label52.Text = "- "
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(357, 184)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(14, 15)
        Me.Label53.TabIndex = 214
        Me.Label53.Text = "- "
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(357, 155)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(14, 15)
        Me.Label54.TabIndex = 213
        Me.Label54.Text = "- "
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(135, 444)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(179, 15)
        Me.Label55.TabIndex = 212
        Me.Label55.Text = "  or weapons systems employment."
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(135, 416)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(190, 15)
        Me.Label56.TabIndex = 211
        Me.Label56.Text = "  expected for the rank and experience."
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(135, 402)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(187, 15)
        Me.Label57.TabIndex = 210
        Me.Label57.Text = "- Has difficulty attaining qualification"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(4, 438)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(93, 15)
        Me.Label58.TabIndex = 209
        Me.Label58.Text = "(Warfare qualified"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(4, 423)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(101, 15)
        Me.Label59.TabIndex = 208
        Me.Label59.Text = "PERFORMANCE:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(4, 408)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(68, 15)
        Me.Label60.TabIndex = 207
        Me.Label60.Text = "TACTICAL"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(4, 394)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(22, 15)
        Me.Label61.TabIndex = 206
        Me.Label61.Text = "39."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(740, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 16)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "Greatly Exceeds Standards"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(802, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 16)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "5.0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(650, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Standards"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(658, 115)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 16)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "Above"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(665, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 16)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "4.0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(469, 123)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 16)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "Meets Standards"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(501, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 16)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "3.0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(357, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 16)
        Me.Label10.TabIndex = 82
        Me.Label10.Text = "gressing"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(368, 115)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 16)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "Pro-"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(369, 99)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 16)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "2.0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(170, 123)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 16)
        Me.Label13.TabIndex = 79
        Me.Label13.Text = "Below Standards"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(202, 105)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 16)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "1.0*"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(29, 123)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 16)
        Me.Label15.TabIndex = 77
        Me.Label15.Text = "TRAITS"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 105)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 16)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "PERFORMANCE"
        '
        'tbFRate2
        '
        Me.tbFRate2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFRate2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFRate2.Location = New System.Drawing.Point(438, 68)
        Me.tbFRate2.MaxLength = 5
        Me.tbFRate2.Name = "tbFRate2"
        Me.tbFRate2.Size = New System.Drawing.Size(107, 19)
        Me.tbFRate2.TabIndex = 2
        '
        'tbFDesig2
        '
        Me.tbFDesig2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFDesig2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFDesig2.Location = New System.Drawing.Point(597, 68)
        Me.tbFDesig2.MaxLength = 12
        Me.tbFDesig2.Name = "tbFDesig2"
        Me.tbFDesig2.Size = New System.Drawing.Size(122, 19)
        Me.tbFDesig2.TabIndex = 3
        '
        'tbFName2
        '
        Me.tbFName2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFName2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFName2.Location = New System.Drawing.Point(15, 68)
        Me.tbFName2.MaxLength = 27
        Me.tbFName2.Name = "tbFName2"
        Me.tbFName2.Size = New System.Drawing.Size(389, 19)
        Me.tbFName2.TabIndex = 1
        '
        'tbFSSN2
        '
        Me.tbFSSN2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFSSN2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFSSN2.Location = New System.Drawing.Point(790, 68)
        Me.tbFSSN2.Mask = "000-00-0000"
        Me.tbFSSN2.Name = "tbFSSN2"
        Me.tbFSSN2.Size = New System.Drawing.Size(124, 19)
        Me.tbFSSN2.TabIndex = 4
        Me.tbFSSN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(786, 45)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(49, 16)
        Me.Label383.TabIndex = 24
        Me.Label383.Text = "4. SSN"
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.Location = New System.Drawing.Point(591, 44)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(55, 16)
        Me.Label405.TabIndex = 23
        Me.Label405.Text = "3. Desig"
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(432, 44)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(86, 16)
        Me.Label406.TabIndex = 21
        Me.Label406.Text = "2. Grade/Rate"
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(9, 44)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(188, 16)
        Me.Label407.TabIndex = 20
        Me.Label407.Text = "1. Name (Last, First MI Suffix)"
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(848, 14)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(114, 15)
        Me.Label408.TabIndex = 18
        Me.Label408.Text = "RCS BUPERS 1610-1"
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.Location = New System.Drawing.Point(2, 7)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(456, 22)
        Me.Label409.TabIndex = 17
        Me.Label409.Text = "Fitness Report && Counseling Record (W2-O6) (cont'd)"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape79, Me.LineShape78, Me.LineShape77, Me.LineShape76, Me.LineShape75, Me.LineShape74, Me.LineShape73, Me.LineShape72, Me.LineShape71, Me.LineShape70, Me.LineShape69, Me.LineShape68, Me.LineShape67, Me.LineShape66, Me.LineShape65, Me.LineShape64, Me.LineShape63, Me.LineShape62, Me.LineShape61, Me.LineShape60, Me.LineShape59, Me.LineShape58, Me.LineShape57, Me.LineShape56, Me.LineShape53, Me.LineShape51, Me.LineShape50, Me.LineShape49, Me.LineShape48, Me.LineShape47, Me.LineShape46, Me.LineShape45, Me.LineShape44, Me.LineShape43})
        Me.ShapeContainer2.Size = New System.Drawing.Size(997, 1571)
        Me.ShapeContainer2.TabIndex = 27
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape79
        '
        Me.LineShape79.Name = "LineShape79"
        Me.LineShape79.X1 = 958
        Me.LineShape79.X2 = 958
        Me.LineShape79.Y1 = 35
        Me.LineShape79.Y2 = 1550
        '
        'LineShape78
        '
        Me.LineShape78.Name = "LineShape78"
        Me.LineShape78.X1 = 108
        Me.LineShape78.X2 = 204
        Me.LineShape78.Y1 = 1343
        Me.LineShape78.Y2 = 1299
        '
        'LineShape77
        '
        Me.LineShape77.Name = "LineShape77"
        Me.LineShape77.X1 = 108
        Me.LineShape77.X2 = 204
        Me.LineShape77.Y1 = 1299
        Me.LineShape77.Y2 = 1343
        '
        'LineShape76
        '
        Me.LineShape76.Name = "LineShape76"
        Me.LineShape76.X1 = 230
        Me.LineShape76.X2 = 230
        Me.LineShape76.Y1 = 1427
        Me.LineShape76.Y2 = 1457
        '
        'LineShape75
        '
        Me.LineShape75.Name = "LineShape75"
        Me.LineShape75.X1 = 0
        Me.LineShape75.X2 = 492
        Me.LineShape75.Y1 = 1425
        Me.LineShape75.Y2 = 1425
        '
        'LineShape74
        '
        Me.LineShape74.Name = "LineShape74"
        Me.LineShape74.X1 = 0
        Me.LineShape74.X2 = 958
        Me.LineShape74.Y1 = 1550
        Me.LineShape74.Y2 = 1550
        '
        'LineShape73
        '
        Me.LineShape73.Name = "LineShape73"
        Me.LineShape73.X1 = 0
        Me.LineShape73.X2 = 958
        Me.LineShape73.Y1 = 1457
        Me.LineShape73.Y2 = 1457
        '
        'LineShape72
        '
        Me.LineShape72.Name = "LineShape72"
        Me.LineShape72.X1 = 492
        Me.LineShape72.X2 = 492
        Me.LineShape72.Y1 = 1343
        Me.LineShape72.Y2 = 1457
        '
        'LineShape71
        '
        Me.LineShape71.Name = "LineShape71"
        Me.LineShape71.X1 = 714
        Me.LineShape71.X2 = 714
        Me.LineShape71.Y1 = 96
        Me.LineShape71.Y2 = 568
        '
        'LineShape70
        '
        Me.LineShape70.Name = "LineShape70"
        Me.LineShape70.X1 = 649
        Me.LineShape70.X2 = 649
        Me.LineShape70.Y1 = 96
        Me.LineShape70.Y2 = 568
        '
        'LineShape69
        '
        Me.LineShape69.Name = "LineShape69"
        Me.LineShape69.X1 = 412
        Me.LineShape69.X2 = 412
        Me.LineShape69.Y1 = 96
        Me.LineShape69.Y2 = 568
        '
        'LineShape68
        '
        Me.LineShape68.Name = "LineShape68"
        Me.LineShape68.X1 = 356
        Me.LineShape68.X2 = 356
        Me.LineShape68.Y1 = 96
        Me.LineShape68.Y2 = 568
        '
        'LineShape67
        '
        Me.LineShape67.Name = "LineShape67"
        Me.LineShape67.X1 = 134
        Me.LineShape67.X2 = 134
        Me.LineShape67.Y1 = 96
        Me.LineShape67.Y2 = 568
        '
        'LineShape66
        '
        Me.LineShape66.Name = "LineShape66"
        Me.LineShape66.X1 = 492
        Me.LineShape66.X2 = 492
        Me.LineShape66.Y1 = 1212
        Me.LineShape66.Y2 = 1343
        '
        'LineShape65
        '
        Me.LineShape65.Name = "LineShape65"
        Me.LineShape65.X1 = 588
        Me.LineShape65.X2 = 588
        Me.LineShape65.Y1 = 1212
        Me.LineShape65.Y2 = 1343
        '
        'LineShape64
        '
        Me.LineShape64.Name = "LineShape64"
        Me.LineShape64.X1 = 396
        Me.LineShape64.X2 = 396
        Me.LineShape64.Y1 = 1212
        Me.LineShape64.Y2 = 1343
        '
        'LineShape63
        '
        Me.LineShape63.Name = "LineShape63"
        Me.LineShape63.X1 = 300
        Me.LineShape63.X2 = 300
        Me.LineShape63.Y1 = 1212
        Me.LineShape63.Y2 = 1343
        '
        'LineShape62
        '
        Me.LineShape62.Name = "LineShape62"
        Me.LineShape62.X1 = 204
        Me.LineShape62.X2 = 204
        Me.LineShape62.Y1 = 1212
        Me.LineShape62.Y2 = 1343
        '
        'LineShape61
        '
        Me.LineShape61.Name = "LineShape61"
        Me.LineShape61.X1 = 108
        Me.LineShape61.X2 = 108
        Me.LineShape61.Y1 = 1212
        Me.LineShape61.Y2 = 1343
        '
        'LineShape60
        '
        Me.LineShape60.Name = "LineShape60"
        Me.LineShape60.X1 = 684
        Me.LineShape60.X2 = 684
        Me.LineShape60.Y1 = 1212
        Me.LineShape60.Y2 = 1343
        '
        'LineShape59
        '
        Me.LineShape59.Name = "LineShape59"
        Me.LineShape59.X1 = 0
        Me.LineShape59.X2 = 958
        Me.LineShape59.Y1 = 1343
        Me.LineShape59.Y2 = 1343
        '
        'LineShape58
        '
        Me.LineShape58.Name = "LineShape58"
        Me.LineShape58.X1 = 0
        Me.LineShape58.X2 = 684
        Me.LineShape58.Y1 = 1299
        Me.LineShape58.Y2 = 1299
        '
        'LineShape57
        '
        Me.LineShape57.Name = "LineShape57"
        Me.LineShape57.X1 = 0
        Me.LineShape57.X2 = 684
        Me.LineShape57.Y1 = 1256
        Me.LineShape57.Y2 = 1256
        '
        'LineShape56
        '
        Me.LineShape56.Name = "LineShape56"
        Me.LineShape56.X1 = 0
        Me.LineShape56.X2 = 958
        Me.LineShape56.Y1 = 1212
        Me.LineShape56.Y2 = 1212
        '
        'LineShape53
        '
        Me.LineShape53.Name = "LineShape53"
        Me.LineShape53.X1 = 760
        Me.LineShape53.X2 = 760
        Me.LineShape53.Y1 = 568
        Me.LineShape53.Y2 = 652
        '
        'LineShape51
        '
        Me.LineShape51.Name = "LineShape51"
        Me.LineShape51.X1 = 0
        Me.LineShape51.X2 = 958
        Me.LineShape51.Y1 = 652
        Me.LineShape51.Y2 = 652
        '
        'LineShape50
        '
        Me.LineShape50.Name = "LineShape50"
        Me.LineShape50.X1 = 0
        Me.LineShape50.X2 = 958
        Me.LineShape50.Y1 = 568
        Me.LineShape50.Y2 = 568
        '
        'LineShape49
        '
        Me.LineShape49.Name = "LineShape49"
        Me.LineShape49.X1 = 0
        Me.LineShape49.X2 = 958
        Me.LineShape49.Y1 = 390
        Me.LineShape49.Y2 = 390
        '
        'LineShape48
        '
        Me.LineShape48.Name = "LineShape48"
        Me.LineShape48.X1 = 0
        Me.LineShape48.X2 = 958
        Me.LineShape48.Y1 = 149
        Me.LineShape48.Y2 = 149
        '
        'LineShape47
        '
        Me.LineShape47.Name = "LineShape47"
        Me.LineShape47.X1 = 767
        Me.LineShape47.X2 = 767
        Me.LineShape47.Y1 = 35
        Me.LineShape47.Y2 = 95
        '
        'LineShape46
        '
        Me.LineShape46.Name = "LineShape46"
        Me.LineShape46.X1 = 575
        Me.LineShape46.X2 = 575
        Me.LineShape46.Y1 = 35
        Me.LineShape46.Y2 = 95
        '
        'LineShape45
        '
        Me.LineShape45.Name = "LineShape45"
        Me.LineShape45.X1 = 415
        Me.LineShape45.X2 = 415
        Me.LineShape45.Y1 = 35
        Me.LineShape45.Y2 = 95
        '
        'LineShape44
        '
        Me.LineShape44.Name = "LineShape44"
        Me.LineShape44.X1 = 0
        Me.LineShape44.X2 = 958
        Me.LineShape44.Y1 = 96
        Me.LineShape44.Y2 = 96
        '
        'LineShape43
        '
        Me.LineShape43.Name = "LineShape43"
        Me.LineShape43.X1 = 0
        Me.LineShape43.X2 = 958
        Me.LineShape43.Y1 = 35
        Me.LineShape43.Y2 = 35
        '
        'tabFFront
        '
        Me.tabFFront.AutoScroll = True
        Me.tabFFront.BackColor = System.Drawing.Color.White
        Me.tabFFront.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tabFFront.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabFFront.Controls.Add(Me.lblBlock29)
        Me.tabFFront.Controls.Add(Me.lblBlock28)
        Me.tabFFront.Controls.Add(Me.Label180)
        Me.tabFFront.Controls.Add(Me.Label179)
        Me.tabFFront.Controls.Add(Me.Label178)
        Me.tabFFront.Controls.Add(Me.Label173)
        Me.tabFFront.Controls.Add(Me.Label174)
        Me.tabFFront.Controls.Add(Me.Label175)
        Me.tabFFront.Controls.Add(Me.Label176)
        Me.tabFFront.Controls.Add(Me.Label177)
        Me.tabFFront.Controls.Add(Me.Label168)
        Me.tabFFront.Controls.Add(Me.Label169)
        Me.tabFFront.Controls.Add(Me.Label170)
        Me.tabFFront.Controls.Add(Me.Label171)
        Me.tabFFront.Controls.Add(Me.Label172)
        Me.tabFFront.Controls.Add(Me.Label163)
        Me.tabFFront.Controls.Add(Me.Label164)
        Me.tabFFront.Controls.Add(Me.Label165)
        Me.tabFFront.Controls.Add(Me.Label166)
        Me.tabFFront.Controls.Add(Me.Label167)
        Me.tabFFront.Controls.Add(Me.Label159)
        Me.tabFFront.Controls.Add(Me.Label160)
        Me.tabFFront.Controls.Add(Me.Label161)
        Me.tabFFront.Controls.Add(Me.Label162)
        Me.tabFFront.Controls.Add(Me.Label158)
        Me.tabFFront.Controls.Add(Me.Label157)
        Me.tabFFront.Controls.Add(Me.Label156)
        Me.tabFFront.Controls.Add(Me.cbFOpsCdr)
        Me.tabFFront.Controls.Add(Me.coFDateCounseled)
        Me.tabFFront.Controls.Add(Me.Label2)
        Me.tabFFront.Controls.Add(Me.Label1)
        Me.tabFFront.Controls.Add(Me.Label430)
        Me.tabFFront.Controls.Add(Me.Label429)
        Me.tabFFront.Controls.Add(Me.Label428)
        Me.tabFFront.Controls.Add(Me.Label425)
        Me.tabFFront.Controls.Add(Me.Label424)
        Me.tabFFront.Controls.Add(Me.Label423)
        Me.tabFFront.Controls.Add(Me.Label422)
        Me.tabFFront.Controls.Add(Me.Label421)
        Me.tabFFront.Controls.Add(Me.Label420)
        Me.tabFFront.Controls.Add(Me.Label419)
        Me.tabFFront.Controls.Add(Me.Label418)
        Me.tabFFront.Controls.Add(Me.Label417)
        Me.tabFFront.Controls.Add(Me.Label416)
        Me.tabFFront.Controls.Add(Me.Label415)
        Me.tabFFront.Controls.Add(Me.Label414)
        Me.tabFFront.Controls.Add(Me.Label413)
        Me.tabFFront.Controls.Add(Me.Label412)
        Me.tabFFront.Controls.Add(Me.Label411)
        Me.tabFFront.Controls.Add(Me.Label203)
        Me.tabFFront.Controls.Add(Me.Label204)
        Me.tabFFront.Controls.Add(Me.Label205)
        Me.tabFFront.Controls.Add(Me.Label206)
        Me.tabFFront.Controls.Add(Me.Label207)
        Me.tabFFront.Controls.Add(Me.Label208)
        Me.tabFFront.Controls.Add(Me.Label209)
        Me.tabFFront.Controls.Add(Me.Label210)
        Me.tabFFront.Controls.Add(Me.Label211)
        Me.tabFFront.Controls.Add(Me.Label212)
        Me.tabFFront.Controls.Add(Me.Label213)
        Me.tabFFront.Controls.Add(Me.Label214)
        Me.tabFFront.Controls.Add(Me.Label215)
        Me.tabFFront.Controls.Add(Me.Label216)
        Me.tabFFront.Controls.Add(Me.Label217)
        Me.tabFFront.Controls.Add(Me.Label218)
        Me.tabFFront.Controls.Add(Me.Label219)
        Me.tabFFront.Controls.Add(Me.Label220)
        Me.tabFFront.Controls.Add(Me.Label221)
        Me.tabFFront.Controls.Add(Me.Label222)
        Me.tabFFront.Controls.Add(Me.Label223)
        Me.tabFFront.Controls.Add(Me.Label224)
        Me.tabFFront.Controls.Add(Me.Label225)
        Me.tabFFront.Controls.Add(Me.Label226)
        Me.tabFFront.Controls.Add(Me.Label227)
        Me.tabFFront.Controls.Add(Me.Label228)
        Me.tabFFront.Controls.Add(Me.Label229)
        Me.tabFFront.Controls.Add(Me.Label230)
        Me.tabFFront.Controls.Add(Me.Label231)
        Me.tabFFront.Controls.Add(Me.Label232)
        Me.tabFFront.Controls.Add(Me.cbFMIS2)
        Me.tabFFront.Controls.Add(Me.Label234)
        Me.tabFFront.Controls.Add(Me.cbFMIS5)
        Me.tabFFront.Controls.Add(Me.Label235)
        Me.tabFFront.Controls.Add(Me.cbFMIS4)
        Me.tabFFront.Controls.Add(Me.Label236)
        Me.tabFFront.Controls.Add(Me.cbFMIS3)
        Me.tabFFront.Controls.Add(Me.Label237)
        Me.tabFFront.Controls.Add(Me.cbFMIS1)
        Me.tabFFront.Controls.Add(Me.Label238)
        Me.tabFFront.Controls.Add(Me.Label239)
        Me.tabFFront.Controls.Add(Me.Label240)
        Me.tabFFront.Controls.Add(Me.cbFMISNOB)
        Me.tabFFront.Controls.Add(Me.Label241)
        Me.tabFFront.Controls.Add(Me.Label242)
        Me.tabFFront.Controls.Add(Me.Label243)
        Me.tabFFront.Controls.Add(Me.Label244)
        Me.tabFFront.Controls.Add(Me.Label245)
        Me.tabFFront.Controls.Add(Me.Label246)
        Me.tabFFront.Controls.Add(Me.Label247)
        Me.tabFFront.Controls.Add(Me.Label248)
        Me.tabFFront.Controls.Add(Me.Label249)
        Me.tabFFront.Controls.Add(Me.Label250)
        Me.tabFFront.Controls.Add(Me.Label251)
        Me.tabFFront.Controls.Add(Me.Label252)
        Me.tabFFront.Controls.Add(Me.Label253)
        Me.tabFFront.Controls.Add(Me.Label254)
        Me.tabFFront.Controls.Add(Me.Label255)
        Me.tabFFront.Controls.Add(Me.cbFTeam2)
        Me.tabFFront.Controls.Add(Me.Label256)
        Me.tabFFront.Controls.Add(Me.cbFTeam5)
        Me.tabFFront.Controls.Add(Me.Label257)
        Me.tabFFront.Controls.Add(Me.cbFTeam4)
        Me.tabFFront.Controls.Add(Me.Label258)
        Me.tabFFront.Controls.Add(Me.cbFTeam3)
        Me.tabFFront.Controls.Add(Me.Label259)
        Me.tabFFront.Controls.Add(Me.cbFTeam1)
        Me.tabFFront.Controls.Add(Me.Label260)
        Me.tabFFront.Controls.Add(Me.Label261)
        Me.tabFFront.Controls.Add(Me.Label262)
        Me.tabFFront.Controls.Add(Me.cbFTeamNOB)
        Me.tabFFront.Controls.Add(Me.Label263)
        Me.tabFFront.Controls.Add(Me.Label264)
        Me.tabFFront.Controls.Add(Me.Label266)
        Me.tabFFront.Controls.Add(Me.Label267)
        Me.tabFFront.Controls.Add(Me.Label268)
        Me.tabFFront.Controls.Add(Me.Label269)
        Me.tabFFront.Controls.Add(Me.Label270)
        Me.tabFFront.Controls.Add(Me.Label271)
        Me.tabFFront.Controls.Add(Me.Label272)
        Me.tabFFront.Controls.Add(Me.Label273)
        Me.tabFFront.Controls.Add(Me.Label274)
        Me.tabFFront.Controls.Add(Me.Label276)
        Me.tabFFront.Controls.Add(Me.Label277)
        Me.tabFFront.Controls.Add(Me.cbFMIL2)
        Me.tabFFront.Controls.Add(Me.cbFMIL5)
        Me.tabFFront.Controls.Add(Me.cbFMIL4)
        Me.tabFFront.Controls.Add(Me.cbFMIL3)
        Me.tabFFront.Controls.Add(Me.cbFMIL1)
        Me.tabFFront.Controls.Add(Me.Label278)
        Me.tabFFront.Controls.Add(Me.cbFMILNOB)
        Me.tabFFront.Controls.Add(Me.Label279)
        Me.tabFFront.Controls.Add(Me.Label280)
        Me.tabFFront.Controls.Add(Me.Label281)
        Me.tabFFront.Controls.Add(Me.Label282)
        Me.tabFFront.Controls.Add(Me.Label283)
        Me.tabFFront.Controls.Add(Me.Label284)
        Me.tabFFront.Controls.Add(Me.Label285)
        Me.tabFFront.Controls.Add(Me.Label286)
        Me.tabFFront.Controls.Add(Me.Label287)
        Me.tabFFront.Controls.Add(Me.Label291)
        Me.tabFFront.Controls.Add(Me.cbFEO2)
        Me.tabFFront.Controls.Add(Me.cbFProf2)
        Me.tabFFront.Controls.Add(Me.cbFEO5)
        Me.tabFFront.Controls.Add(Me.cbFEO4)
        Me.tabFFront.Controls.Add(Me.cbFEO3)
        Me.tabFFront.Controls.Add(Me.cbFEO1)
        Me.tabFFront.Controls.Add(Me.Label292)
        Me.tabFFront.Controls.Add(Me.cbFEONOB)
        Me.tabFFront.Controls.Add(Me.Label297)
        Me.tabFFront.Controls.Add(Me.Label298)
        Me.tabFFront.Controls.Add(Me.Label299)
        Me.tabFFront.Controls.Add(Me.Label304)
        Me.tabFFront.Controls.Add(Me.Label305)
        Me.tabFFront.Controls.Add(Me.Label306)
        Me.tabFFront.Controls.Add(Me.Label310)
        Me.tabFFront.Controls.Add(Me.Label311)
        Me.tabFFront.Controls.Add(Me.Label312)
        Me.tabFFront.Controls.Add(Me.Label313)
        Me.tabFFront.Controls.Add(Me.cbFProf5)
        Me.tabFFront.Controls.Add(Me.cbFProf4)
        Me.tabFFront.Controls.Add(Me.cbFProf3)
        Me.tabFFront.Controls.Add(Me.cbFProf1)
        Me.tabFFront.Controls.Add(Me.Label314)
        Me.tabFFront.Controls.Add(Me.cbFProfNOB)
        Me.tabFFront.Controls.Add(Me.Label315)
        Me.tabFFront.Controls.Add(Me.Label316)
        Me.tabFFront.Controls.Add(Me.Label317)
        Me.tabFFront.Controls.Add(Me.Label318)
        Me.tabFFront.Controls.Add(Me.Label319)
        Me.tabFFront.Controls.Add(Me.Label320)
        Me.tabFFront.Controls.Add(Me.Label321)
        Me.tabFFront.Controls.Add(Me.Label322)
        Me.tabFFront.Controls.Add(Me.Label323)
        Me.tabFFront.Controls.Add(Me.Label324)
        Me.tabFFront.Controls.Add(Me.Label325)
    End Sub

End Class
