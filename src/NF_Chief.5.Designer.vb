Partial Class NF_Chief
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(715, 1559)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(257, 127)
        Me.Label248.TabIndex = 164
        Me.Label248.Text = "- Seamlessly integrates diversity into all" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  aspects of the command." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Model of achievement. Develops unit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  cohesion by valuing differences as strengths." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Leads with an uncompromising code of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  integrity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Exemplifies Navy Core Values: Honor," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Courage and Commitment."
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(413, 1559)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(263, 99)
        Me.Label249.TabIndex = 157
        Me.Label249.Text = "- Diversity: values differences as strengths," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  fosters atmosphere of acceptance/inclusion per" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  EO/EEO policy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Trustworthy, ethical and honest." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Always lives up to Navy Core Values: Honor," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Courage and Commitment."
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(650, 1559)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(9, 85)
        Me.Label254.TabIndex = 161
        Me.Label254.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'cbCMis2
        '
        Me.cbCMis2.AutoSize = True
        Me.cbCMis2.Location = New System.Drawing.Point(394, 1539)
        Me.cbCMis2.Name = "cbCMis2"
        Me.cbCMis2.Size = New System.Drawing.Size(15, 14)
        Me.cbCMis2.TabIndex = 143
        Me.cbCMis2.UseVisualStyleBackColor = True
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(357, 1401)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(9, 99)
        Me.Label256.TabIndex = 154
        Me.Label256.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'cbCMis5
        '
        Me.cbCMis5.AutoSize = True
        Me.cbCMis5.Location = New System.Drawing.Point(941, 1539)
        Me.cbCMis5.Name = "cbCMis5"
        Me.cbCMis5.Size = New System.Drawing.Size(15, 14)
        Me.cbCMis5.TabIndex = 145
        Me.cbCMis5.UseVisualStyleBackColor = True
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(4, 1401)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(122, 113)
        Me.Label257.TabIndex = 147
        Me.Label257.Text = "36." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LOYALTY:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Loyalty to mission," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "seniors, peers and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "subordinates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Dedication to Sailor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "success, Sailor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "advocacy."
        '
        'cbCMis4
        '
        Me.cbCMis4.AutoSize = True
        Me.cbCMis4.Location = New System.Drawing.Point(696, 1539)
        Me.cbCMis4.Name = "cbCMis4"
        Me.cbCMis4.Size = New System.Drawing.Size(15, 14)
        Me.cbCMis4.TabIndex = 146
        Me.cbCMis4.UseVisualStyleBackColor = True
        '
        'cbCMis3
        '
        Me.cbCMis3.AutoSize = True
        Me.cbCMis3.Location = New System.Drawing.Point(631, 1539)
        Me.cbCMis3.Name = "cbCMis3"
        Me.cbCMis3.Size = New System.Drawing.Size(15, 14)
        Me.cbCMis3.TabIndex = 170
        Me.cbCMis3.UseVisualStyleBackColor = True
        '
        'cbCMis1
        '
        Me.cbCMis1.AutoSize = True
        Me.cbCMis1.Location = New System.Drawing.Point(338, 1539)
        Me.cbCMis1.Name = "cbCMis1"
        Me.cbCMis1.Size = New System.Drawing.Size(15, 14)
        Me.cbCMis1.TabIndex = 169
        Me.cbCMis1.UseVisualStyleBackColor = True
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(77, 1538)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(33, 15)
        Me.Label261.TabIndex = 168
        Me.Label261.Text = "NOB"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(135, 1173)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(236, 183)
        Me.Label262.TabIndex = 151
        Me.Label262.Text = "- Fails to uphold and enforce standards." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Does not effectively utilize the Chief’s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Mess to plan and solve challenges." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Improvement of peers, subordinates, and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  self not a priority." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Unable to meet one or more physical" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  readiness standards." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Consistently unsatisfactory appearance or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  unsatisfactory demeanor or conduct." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Creates conflict, unwilling to work with" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  others, puts self above team."
        '
        'cbCMisNOB
        '
        Me.cbCMisNOB.AutoSize = True
        Me.cbCMisNOB.Location = New System.Drawing.Point(116, 1539)
        Me.cbCMisNOB.Name = "cbCMisNOB"
        Me.cbCMisNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbCMisNOB.TabIndex = 144
        Me.cbCMisNOB.UseVisualStyleBackColor = True
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(715, 1173)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(252, 197)
        Me.Label270.TabIndex = 164
        Me.Label270.Text = "- Proactively teaches, upholds, and enforces" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  standards throughout the command." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Actively leads command activities, solves" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  command challenges, and drives mission" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  accomplishment through the Chief’s Mess." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Fosters an environment of improvement," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  education and professional development." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- A leader in physical readiness." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Exemplary personal appearance and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  representative of the Navy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Team builder, inspires cooperation and focus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  on mission accomplishment; leverages" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  talents of all Sailors."
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(413, 1173)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(252, 183)
        Me.Label271.TabIndex = 157
        Me.Label271.Text = "- Actively teaches, upholds and enforces" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  standards with peers and subordinates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Participates in command planning and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  problem solving through the Chief’s Mess." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Committed to professional education/training" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  for self and subordinates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Complies with physical readiness program." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Excellent personal appearance and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  representative of the Navy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Reinforces others’ efforts, meets personal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  commitments to team."
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(650, 1401)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(9, 99)
        Me.Label276.TabIndex = 161
        Me.Label276.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'cbCProf2
        '
        Me.cbCProf2.AutoSize = True
        Me.cbCProf2.Location = New System.Drawing.Point(394, 1381)
        Me.cbCProf2.Name = "cbCProf2"
        Me.cbCProf2.Size = New System.Drawing.Size(15, 14)
        Me.cbCProf2.TabIndex = 144
        Me.cbCProf2.UseVisualStyleBackColor = True
        '
        'cbCProf5
        '
        Me.cbCProf5.AutoSize = True
        Me.cbCProf5.Location = New System.Drawing.Point(941, 1381)
        Me.cbCProf5.Name = "cbCProf5"
        Me.cbCProf5.Size = New System.Drawing.Size(15, 14)
        Me.cbCProf5.TabIndex = 146
        Me.cbCProf5.UseVisualStyleBackColor = True
        '
        'cbCProf4
        '
        Me.cbCProf4.AutoSize = True
        Me.cbCProf4.Location = New System.Drawing.Point(696, 1381)
        Me.cbCProf4.Name = "cbCProf4"
        Me.cbCProf4.Size = New System.Drawing.Size(15, 14)
        Me.cbCProf4.TabIndex = 147
        Me.cbCProf4.UseVisualStyleBackColor = True
        '
        'cbCProf3
        '
        Me.cbCProf3.AutoSize = True
        Me.cbCProf3.Location = New System.Drawing.Point(631, 1381)
        Me.cbCProf3.Name = "cbCProf3"
        Me.cbCProf3.Size = New System.Drawing.Size(15, 14)
        Me.cbCProf3.TabIndex = 171
        Me.cbCProf3.UseVisualStyleBackColor = True
        '
        'cbCProf1
        '
        Me.cbCProf1.AutoSize = True
        Me.cbCProf1.Location = New System.Drawing.Point(338, 1381)
        Me.cbCProf1.Name = "cbCProf1"
        Me.cbCProf1.Size = New System.Drawing.Size(15, 14)
        Me.cbCProf1.TabIndex = 170
        Me.cbCProf1.UseVisualStyleBackColor = True
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(77, 1380)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(33, 15)
        Me.Label278.TabIndex = 169
        Me.Label278.Text = "NOB"
        '
        'cbCProfNOB
        '
        Me.cbCProfNOB.AutoSize = True
        Me.cbCProfNOB.Location = New System.Drawing.Point(116, 1381)
        Me.cbCProfNOB.Name = "cbCProfNOB"
        Me.cbCProfNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbCProfNOB.TabIndex = 145
        Me.cbCProfNOB.UseVisualStyleBackColor = True
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(650, 1173)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(9, 113)
        Me.Label281.TabIndex = 162
        Me.Label281.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(357, 1173)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(9, 113)
        Me.Label284.TabIndex = 155
        Me.Label284.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(135, 973)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(236, 169)
        Me.Label287.TabIndex = 152
        Me.Label287.Text = "- Lacks basic Navy knowledge." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Unaware and unwilling to learn details of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Navy programs and policies." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Lacks basic professional knowledge to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  perform effectively." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Cannot apply basic skills." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Tactical knowledge and skill in specialty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  are below standards compared to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  others of same rank and experience."
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(4, 1173)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(144, 155)
        Me.Label291.TabIndex = 148
        Me.Label291.Text = "35." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PROFESSIONALISM:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Standard enforcement;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "taking initiative," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "planning/prioritizing/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "solving challenges in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Chief’s Mess." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Continuous learning;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Standards of appearance," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "conduct, physical fitness," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "qualifications."
        '
        'cbCTac2
        '
        Me.cbCTac2.AutoSize = True
        Me.cbCTac2.Location = New System.Drawing.Point(394, 1153)
        Me.cbCTac2.Name = "cbCTac2"
        Me.cbCTac2.Size = New System.Drawing.Size(15, 14)
        Me.cbCTac2.TabIndex = 106
        Me.cbCTac2.UseVisualStyleBackColor = True
        '
        'cbCLead2
        '
        Me.cbCLead2.AutoSize = True
        Me.cbCLead2.Location = New System.Drawing.Point(394, 953)
        Me.cbCLead2.Name = "cbCLead2"
        Me.cbCLead2.Size = New System.Drawing.Size(15, 14)
        Me.cbCLead2.TabIndex = 143
        Me.cbCLead2.UseVisualStyleBackColor = True
        '
        'cbCTac5
        '
        Me.cbCTac5.AutoSize = True
        Me.cbCTac5.Location = New System.Drawing.Point(941, 1153)
        Me.cbCTac5.Name = "cbCTac5"
        Me.cbCTac5.Size = New System.Drawing.Size(15, 14)
        Me.cbCTac5.TabIndex = 108
        Me.cbCTac5.UseVisualStyleBackColor = True
        '
        'cbCTac4
        '
        Me.cbCTac4.AutoSize = True
        Me.cbCTac4.Location = New System.Drawing.Point(696, 1153)
        Me.cbCTac4.Name = "cbCTac4"
        Me.cbCTac4.Size = New System.Drawing.Size(15, 14)
        Me.cbCTac4.TabIndex = 109
        Me.cbCTac4.UseVisualStyleBackColor = True
        '
        'cbCTac3
        '
        Me.cbCTac3.AutoSize = True
        Me.cbCTac3.Location = New System.Drawing.Point(631, 1153)
        Me.cbCTac3.Name = "cbCTac3"
        Me.cbCTac3.Size = New System.Drawing.Size(15, 14)
        Me.cbCTac3.TabIndex = 142
        Me.cbCTac3.UseVisualStyleBackColor = True
        '
        'cbCTac1
        '
        Me.cbCTac1.AutoSize = True
        Me.cbCTac1.Location = New System.Drawing.Point(338, 1153)
        Me.cbCTac1.Name = "cbCTac1"
        Me.cbCTac1.Size = New System.Drawing.Size(15, 14)
        Me.cbCTac1.TabIndex = 141
        Me.cbCTac1.UseVisualStyleBackColor = True
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(77, 1152)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(33, 15)
        Me.Label292.TabIndex = 140
        Me.Label292.Text = "NOB"
        '
        'cbCTacNOB
        '
        Me.cbCTacNOB.AutoSize = True
        Me.cbCTacNOB.Location = New System.Drawing.Point(116, 1153)
        Me.cbCTacNOB.Name = "cbCTacNOB"
        Me.cbCTacNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbCTacNOB.TabIndex = 107
        Me.cbCTacNOB.UseVisualStyleBackColor = True
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(650, 973)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(9, 99)
        Me.Label299.TabIndex = 131
        Me.Label299.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(357, 973)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(9, 99)
        Me.Label306.TabIndex = 122
        Me.Label306.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(4, 973)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(133, 141)
        Me.Label313.TabIndex = 110
        Me.Label313.Text = "34." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INSTITUTIONAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AND TECHNICAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EXPERTISE:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Institutional, policy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and technical," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "knowledge." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Practical application," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "procedural" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compliance."
        '
        'cbCLead5
        '
        Me.cbCLead5.AutoSize = True
        Me.cbCLead5.Location = New System.Drawing.Point(941, 953)
        Me.cbCLead5.Name = "cbCLead5"
        Me.cbCLead5.Size = New System.Drawing.Size(15, 14)
        Me.cbCLead5.TabIndex = 40
        Me.cbCLead5.UseVisualStyleBackColor = True
        '
        'cbCLead4
        '
        Me.cbCLead4.AutoSize = True
        Me.cbCLead4.Location = New System.Drawing.Point(696, 953)
        Me.cbCLead4.Name = "cbCLead4"
        Me.cbCLead4.Size = New System.Drawing.Size(15, 14)
        Me.cbCLead4.TabIndex = 40
        Me.cbCLead4.UseVisualStyleBackColor = True
        '
        'cbCLead3
        '
        Me.cbCLead3.AutoSize = True
        Me.cbCLead3.Location = New System.Drawing.Point(631, 953)
        Me.cbCLead3.Name = "cbCLead3"
        Me.cbCLead3.Size = New System.Drawing.Size(15, 14)
        Me.cbCLead3.TabIndex = 106
        Me.cbCLead3.UseVisualStyleBackColor = True
        '
        'cbCLead1
        '
        Me.cbCLead1.AutoSize = True
        Me.cbCLead1.Location = New System.Drawing.Point(338, 953)
        Me.cbCLead1.Name = "cbCLead1"
        Me.cbCLead1.Size = New System.Drawing.Size(15, 14)
        Me.cbCLead1.TabIndex = 105
        Me.cbCLead1.UseVisualStyleBackColor = True
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(77, 952)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(33, 15)
        Me.Label314.TabIndex = 104
        Me.Label314.Text = "NOB"
        '
        'cbCLeadNOB
        '
        Me.cbCLeadNOB.AutoSize = True
        Me.cbCLeadNOB.Location = New System.Drawing.Point(116, 953)
        Me.cbCLeadNOB.Name = "cbCLeadNOB"
        Me.cbCLeadNOB.Size = New System.Drawing.Size(15, 14)
        Me.cbCLeadNOB.TabIndex = 39
        Me.cbCLeadNOB.UseVisualStyleBackColor = True
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(715, 745)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(263, 197)
        Me.Label320.TabIndex = 98
        Me.Label320.Text = "- Inspiring motivator and trainer. Junior" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Officers and Enlisted Sailors reach highest" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  level of growth and development." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Always visible and engaged on the deckplate;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  energetically sets positive tone across CMD." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Leadership achievements dramatically" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  further command mission and vision." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Seamlessly tailors leadership to each Sailor’s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  strengths, weaknesses and goals to maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  mission effectiveness." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Superb organizer, great foresight, develops" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  process improvements and efficiencies." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Perseveres through the toughest" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  challenges and inspires others."
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(650, 745)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(9, 85)
        Me.Label323.TabIndex = 95
        Me.Label323.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(413, 745)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(257, 169)
        Me.Label329.TabIndex = 89
        Me.Label329.Text = "- Effectively stimulates growth/development in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Junior Officers and Enlisted Sailors." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Visible and engaged on the deckplate; sets" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  positive tone." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Sets/achieves useful, realistic goals that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  support command mission." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Tailors leadership to situation to accomplish" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  mission." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Organizes successfully, implementing process" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  improvements and efficiencies." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Performs well in stressful situations."
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(357, 745)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(9, 85)
        Me.Label332.TabIndex = 86
        Me.Label332.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(135, 745)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(236, 183)
        Me.Label338.TabIndex = 80
        Me.Label338.Text = "- Neglects growth/development or welfare" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  of Junior Officer and Enlisted Sailors." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Presence not felt on the deckplates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Does not set or achieve goals relevant to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  command mission and vision." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Does not tailor leadership style to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  situation or individual." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Fails to organize, creates problems for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  subordinates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Lacks ability to manage under" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  stress."
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(4, 745)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(112, 155)
        Me.Label344.TabIndex = 60
        Me.Label344.Text = "33." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DECKPLATE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LEADERSHIP:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Organizing," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motivating and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "developing others to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "accomplish goals." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Engaging and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "visible presence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "establishes positive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tone for command."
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
