<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NF_Summary
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NF_Summary))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CboSProfile = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbSOnTimeYes = New System.Windows.Forms.CheckBox()
        Me.cbSOnTimeNo = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbSAddress = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbSEMail = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmdSCancel = New System.Windows.Forms.Button()
        Me.cmdSSave = New System.Windows.Forms.Button()
        Me.CmdSPrint = New System.Windows.Forms.Button()
        Me.tbSTrait = New System.Windows.Forms.TextBox()
        Me.tbSTraitSum = New System.Windows.Forms.TextBox()
        Me.tbSPhone = New System.Windows.Forms.MaskedTextBox()
        Me.tbSCnt = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select Profile"
        '
        'CboSProfile
        '
        Me.CboSProfile.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboSProfile.FormattingEnabled = True
        Me.CboSProfile.Location = New System.Drawing.Point(103, 17)
        Me.CboSProfile.Name = "CboSProfile"
        Me.CboSProfile.Size = New System.Drawing.Size(264, 26)
        Me.CboSProfile.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Submitted on time?"
        '
        'cbSOnTimeYes
        '
        Me.cbSOnTimeYes.AutoSize = True
        Me.cbSOnTimeYes.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSOnTimeYes.Location = New System.Drawing.Point(151, 60)
        Me.cbSOnTimeYes.Name = "cbSOnTimeYes"
        Me.cbSOnTimeYes.Size = New System.Drawing.Size(48, 20)
        Me.cbSOnTimeYes.TabIndex = 3
        Me.cbSOnTimeYes.Text = "Yes"
        Me.cbSOnTimeYes.UseVisualStyleBackColor = True
        '
        'cbSOnTimeNo
        '
        Me.cbSOnTimeNo.AutoSize = True
        Me.cbSOnTimeNo.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSOnTimeNo.Location = New System.Drawing.Point(214, 60)
        Me.cbSOnTimeNo.Name = "cbSOnTimeNo"
        Me.cbSOnTimeNo.Size = New System.Drawing.Size(44, 20)
        Me.cbSOnTimeNo.TabIndex = 4
        Me.cbSOnTimeNo.Text = "No"
        Me.cbSOnTimeNo.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "ISIC Address"
        '
        'tbSAddress
        '
        Me.tbSAddress.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSAddress.Location = New System.Drawing.Point(16, 117)
        Me.tbSAddress.Multiline = True
        Me.tbSAddress.Name = "tbSAddress"
        Me.tbSAddress.Size = New System.Drawing.Size(319, 89)
        Me.tbSAddress.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 226)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "E-Mail"
        '
        'tbSEMail
        '
        Me.tbSEMail.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSEMail.Location = New System.Drawing.Point(64, 221)
        Me.tbSEMail.Name = "tbSEMail"
        Me.tbSEMail.Size = New System.Drawing.Size(271, 26)
        Me.tbSEMail.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 272)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Phone"
        '
        'cmdSCancel
        '
        Me.cmdSCancel.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSCancel.Location = New System.Drawing.Point(354, 192)
        Me.cmdSCancel.Name = "cmdSCancel"
        Me.cmdSCancel.Size = New System.Drawing.Size(96, 30)
        Me.cmdSCancel.TabIndex = 11
        Me.cmdSCancel.Text = "Cancel"
        Me.cmdSCancel.UseVisualStyleBackColor = True
        '
        'cmdSSave
        '
        Me.cmdSSave.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSSave.Location = New System.Drawing.Point(354, 228)
        Me.cmdSSave.Name = "cmdSSave"
        Me.cmdSSave.Size = New System.Drawing.Size(96, 30)
        Me.cmdSSave.TabIndex = 12
        Me.cmdSSave.Text = "Save Profile"
        Me.cmdSSave.UseVisualStyleBackColor = True
        '
        'CmdSPrint
        '
        Me.CmdSPrint.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSPrint.Location = New System.Drawing.Point(354, 263)
        Me.CmdSPrint.Name = "CmdSPrint"
        Me.CmdSPrint.Size = New System.Drawing.Size(96, 30)
        Me.CmdSPrint.TabIndex = 14
        Me.CmdSPrint.Text = "Print"
        Me.CmdSPrint.UseVisualStyleBackColor = True
        '
        'tbSTrait
        '
        Me.tbSTrait.Location = New System.Drawing.Point(360, 52)
        Me.tbSTrait.Name = "tbSTrait"
        Me.tbSTrait.Size = New System.Drawing.Size(55, 20)
        Me.tbSTrait.TabIndex = 15
        Me.tbSTrait.Visible = False
        '
        'tbSTraitSum
        '
        Me.tbSTraitSum.Location = New System.Drawing.Point(360, 74)
        Me.tbSTraitSum.Name = "tbSTraitSum"
        Me.tbSTraitSum.Size = New System.Drawing.Size(55, 20)
        Me.tbSTraitSum.TabIndex = 16
        Me.tbSTraitSum.Visible = False
        '
        'tbSPhone
        '
        Me.tbSPhone.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.tbSPhone.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSPhone.Location = New System.Drawing.Point(64, 267)
        Me.tbSPhone.Mask = "(999) 000-0000"
        Me.tbSPhone.Name = "tbSPhone"
        Me.tbSPhone.Size = New System.Drawing.Size(271, 26)
        Me.tbSPhone.TabIndex = 17
        Me.tbSPhone.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'tbSCnt
        '
        Me.tbSCnt.Location = New System.Drawing.Point(360, 96)
        Me.tbSCnt.Name = "tbSCnt"
        Me.tbSCnt.Size = New System.Drawing.Size(55, 20)
        Me.tbSCnt.TabIndex = 18
        Me.tbSCnt.Visible = False
        '
        'NF_Summary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 308)
        Me.Controls.Add(Me.tbSCnt)
        Me.Controls.Add(Me.tbSPhone)
        Me.Controls.Add(Me.tbSTraitSum)
        Me.Controls.Add(Me.tbSTrait)
        Me.Controls.Add(Me.CmdSPrint)
        Me.Controls.Add(Me.cmdSSave)
        Me.Controls.Add(Me.cmdSCancel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tbSEMail)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbSAddress)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbSOnTimeNo)
        Me.Controls.Add(Me.cbSOnTimeYes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CboSProfile)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NF_Summary"
        Me.Text = "NAVFIT98A - Summary Letter Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CboSProfile As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbSOnTimeYes As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOnTimeNo As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbSAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbSEMail As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdSCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSSave As System.Windows.Forms.Button
    Friend WithEvents CmdSPrint As System.Windows.Forms.Button
    Friend WithEvents tbSTrait As System.Windows.Forms.TextBox
    Friend WithEvents tbSTraitSum As System.Windows.Forms.TextBox
    Friend WithEvents tbSPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tbSCnt As System.Windows.Forms.TextBox
End Class
