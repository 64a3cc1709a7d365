<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelEdition = New System.Windows.Forms.Label
        Me.LinkLabel = New System.Windows.Forms.LinkLabel
        Me.LabelCompanyName = New System.Windows.Forms.Label
        Me.LabelCopyright = New System.Windows.Forms.Label
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.LabelProductName = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelLicensedMachine = New System.Windows.Forms.Label
        Me.LabelLicenseKey = New System.Windows.Forms.Label
        Me.LabelSerialNumber = New System.Windows.Forms.Label
        Me.LabelLicenseTo = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblOtherProducts = New System.Windows.Forms.Label
        Me.LabelDescription = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnLicense = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelEdition)
        Me.GroupBox1.Controls.Add(Me.LinkLabel)
        Me.GroupBox1.Controls.Add(Me.LabelCompanyName)
        Me.GroupBox1.Controls.Add(Me.LabelCopyright)
        Me.GroupBox1.Controls.Add(Me.LabelVersion)
        Me.GroupBox1.Controls.Add(Me.LabelProductName)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(475, 144)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'LabelEdition
        '
        Me.LabelEdition.Location = New System.Drawing.Point(6, 56)
        Me.LabelEdition.Name = "LabelEdition"
        Me.LabelEdition.Size = New System.Drawing.Size(450, 20)
        Me.LabelEdition.TabIndex = 9
        Me.LabelEdition.Text = "LabelEdition"
        '
        'LinkLabel
        '
        Me.LinkLabel.AutoSize = True
        Me.LinkLabel.Location = New System.Drawing.Point(6, 116)
        Me.LinkLabel.Name = "LinkLabel"
        Me.LinkLabel.Size = New System.Drawing.Size(145, 13)
        Me.LinkLabel.TabIndex = 2
        Me.LinkLabel.TabStop = True
        Me.LinkLabel.Text = "www.vendor-site.example"
        '
        'LabelCompanyName
        '
        Me.LabelCompanyName.Location = New System.Drawing.Point(6, 96)
        Me.LabelCompanyName.Name = "LabelCompanyName"
        Me.LabelCompanyName.Size = New System.Drawing.Size(450, 20)
        Me.LabelCompanyName.TabIndex = 7
        Me.LabelCompanyName.Text = "LabelCompanyName"
        Me.LabelCompanyName.Visible = False
        '
        'LabelCopyright
        '
        Me.LabelCopyright.Location = New System.Drawing.Point(6, 76)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(450, 20)
        Me.LabelCopyright.TabIndex = 6
        Me.LabelCopyright.Text = "LabelCopyright"
        '
        'LabelVersion
        '
        Me.LabelVersion.Location = New System.Drawing.Point(6, 36)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(450, 20)
        Me.LabelVersion.TabIndex = 5
        Me.LabelVersion.Text = "LabelVersion"
        '
        'LabelProductName
        '
        Me.LabelProductName.Location = New System.Drawing.Point(6, 16)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(450, 20)
        Me.LabelProductName.TabIndex = 4
        Me.LabelProductName.Text = "LabelProductName"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelLicensedMachine)
        Me.GroupBox2.Controls.Add(Me.LabelLicenseKey)
        Me.GroupBox2.Controls.Add(Me.LabelSerialNumber)
        Me.GroupBox2.Controls.Add(Me.LabelLicenseTo)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 162)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(475, 117)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        '
        'LabelLicensedMachine
        '
        Me.LabelLicensedMachine.Location = New System.Drawing.Point(6, 91)
        Me.LabelLicensedMachine.Name = "LabelLicensedMachine"
        Me.LabelLicensedMachine.Size = New System.Drawing.Size(450, 20)
        Me.LabelLicensedMachine.TabIndex = 9
        Me.LabelLicensedMachine.Text = "LabelLicenseMachine"
        Me.LabelLicensedMachine.Visible = False
        '
        'LabelLicenseKey
        '
        Me.LabelLicenseKey.Location = New System.Drawing.Point(6, 71)
        Me.LabelLicenseKey.Name = "LabelLicenseKey"
        Me.LabelLicenseKey.Size = New System.Drawing.Size(450, 20)
        Me.LabelLicenseKey.TabIndex = 8
        Me.LabelLicenseKey.Text = "LabelLicenseKey"
        '
        'LabelSerialNumber
        '
        Me.LabelSerialNumber.Location = New System.Drawing.Point(6, 51)
        Me.LabelSerialNumber.Name = "LabelSerialNumber"
        Me.LabelSerialNumber.Size = New System.Drawing.Size(450, 20)
        Me.LabelSerialNumber.TabIndex = 7
        Me.LabelSerialNumber.Text = "LabelSerialNumber"
        '
        'LabelLicenseTo
        '
        Me.LabelLicenseTo.Location = New System.Drawing.Point(6, 16)
        Me.LabelLicenseTo.Name = "LabelLicenseTo"
        Me.LabelLicenseTo.Size = New System.Drawing.Size(450, 20)
        Me.LabelLicenseTo.TabIndex = 6
        Me.LabelLicenseTo.Text = "LabelLicenseTo"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblOtherProducts)
        Me.GroupBox3.Controls.Add(Me.LabelDescription)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 279)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(475, 80)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        '
        'lblOtherProducts
        '
        Me.lblOtherProducts.Location = New System.Drawing.Point(6, 37)
        Me.lblOtherProducts.Name = "lblOtherProducts"
        Me.lblOtherProducts.Size = New System.Drawing.Size(450, 35)
        Me.lblOtherProducts.TabIndex = 6
        Me.lblOtherProducts.Text = "Other product names mentioned may be service marks, trademarks, or registered trad" & _
            "emarks of their respective owners and are hereby acknowledged."
        '
        'LabelDescription
        '
        Me.LabelDescription.Location = New System.Drawing.Point(6, 16)
        Me.LabelDescription.Name = "LabelDescription"
        Me.LabelDescription.Size = New System.Drawing.Size(404, 21)
        Me.LabelDescription.TabIndex = 5
        Me.LabelDescription.Text = "LabelDescription"
        Me.LabelDescription.Visible = False
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.ForeColor = System.Drawing.SystemColors.Desktop
        Me.btnOK.Location = New System.Drawing.Point(426, 376)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(60, 30)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnLicense
        '
        Me.btnLicense.ForeColor = System.Drawing.SystemColors.Desktop
        Me.btnLicense.Location = New System.Drawing.Point(300, 376)
        Me.btnLicense.Name = "btnLicense"
        Me.btnLicense.Size = New System.Drawing.Size(106, 30)
        Me.btnLicense.TabIndex = 1
        Me.btnLicense.Text = "View License"
        Me.btnLicense.UseVisualStyleBackColor = True
        '
        'frmAbout
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(498, 429)
        Me.Controls.Add(Me.btnLicense)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About Breeze T-Accounts"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelCompanyName As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelDescription As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelEdition As System.Windows.Forms.Label
    Friend WithEvents LabelSerialNumber As System.Windows.Forms.Label
    Friend WithEvents LabelLicenseTo As System.Windows.Forms.Label
    Friend WithEvents btnLicense As System.Windows.Forms.Button
    Friend WithEvents LabelLicenseKey As System.Windows.Forms.Label
    Friend WithEvents LabelLicensedMachine As System.Windows.Forms.Label
    Friend WithEvents lblOtherProducts As System.Windows.Forms.Label

End Class
