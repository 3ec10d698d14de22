<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmValidatePassword
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmValidatePassword))
        Me.lbltitle = New System.Windows.Forms.Label
        Me.lblenterPassword = New System.Windows.Forms.Label
        Me.txtValidatePassword = New System.Windows.Forms.TextBox
        Me.btnValidate = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lbltitle
        '
        Me.lbltitle.AutoSize = True
        Me.lbltitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltitle.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lbltitle.Location = New System.Drawing.Point(31, 9)
        Me.lbltitle.Name = "lbltitle"
        Me.lbltitle.Size = New System.Drawing.Size(166, 20)
        Me.lbltitle.TabIndex = 0
        Me.lbltitle.Text = "Validate Complexity"
        '
        'lblenterPassword
        '
        Me.lblenterPassword.AutoSize = True
        Me.lblenterPassword.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblenterPassword.Location = New System.Drawing.Point(5, 43)
        Me.lblenterPassword.Name = "lblenterPassword"
        Me.lblenterPassword.Size = New System.Drawing.Size(84, 13)
        Me.lblenterPassword.TabIndex = 1
        Me.lblenterPassword.Text = "Enter Password:"
        '
        'txtValidatePassword
        '
        Me.txtValidatePassword.Location = New System.Drawing.Point(95, 40)
        Me.txtValidatePassword.Name = "txtValidatePassword"
        Me.txtValidatePassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtValidatePassword.Size = New System.Drawing.Size(113, 20)
        Me.txtValidatePassword.TabIndex = 2
        '
        'btnValidate
        '
        Me.btnValidate.BackColor = System.Drawing.Color.Silver
        Me.btnValidate.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnValidate.Location = New System.Drawing.Point(143, 68)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.Size = New System.Drawing.Size(65, 27)
        Me.btnValidate.TabIndex = 3
        Me.btnValidate.Text = "&Validate!"
        Me.btnValidate.UseVisualStyleBackColor = False
        '
        'frmValidatePassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(219, 107)
        Me.Controls.Add(Me.btnValidate)
        Me.Controls.Add(Me.txtValidatePassword)
        Me.Controls.Add(Me.lblenterPassword)
        Me.Controls.Add(Me.lbltitle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmValidatePassword"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Validate Password"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbltitle As System.Windows.Forms.Label
    Friend WithEvents lblenterPassword As System.Windows.Forms.Label
    Friend WithEvents txtValidatePassword As System.Windows.Forms.TextBox
    Friend WithEvents btnValidate As System.Windows.Forms.Button
End Class
