<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRequirements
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRequirements))
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lbl1T = New System.Windows.Forms.Label
        Me.lbl2T = New System.Windows.Forms.Label
        Me.lbl3text = New System.Windows.Forms.Label
        Me.lbl4T = New System.Windows.Forms.Label
        Me.RTBR1 = New System.Windows.Forms.RichTextBox
        Me.RTBR2 = New System.Windows.Forms.RichTextBox
        Me.RTBR3 = New System.Windows.Forms.RichTextBox
        Me.RTBR4 = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(105, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "REQUIREMENTS"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl1.Location = New System.Drawing.Point(12, 35)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(19, 13)
        Me.lbl1.TabIndex = 1
        Me.lbl1.Text = "1. "
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl2.Location = New System.Drawing.Point(12, 87)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(16, 13)
        Me.lbl2.TabIndex = 2
        Me.lbl2.Text = "2."
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl3.Location = New System.Drawing.Point(12, 150)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(16, 13)
        Me.lbl3.TabIndex = 3
        Me.lbl3.Text = "3."
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl4.Location = New System.Drawing.Point(12, 204)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(16, 13)
        Me.lbl4.TabIndex = 4
        Me.lbl4.Text = "4."
        '
        'lbl1T
        '
        Me.lbl1T.AutoSize = True
        Me.lbl1T.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1T.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl1T.Location = New System.Drawing.Point(25, 35)
        Me.lbl1T.Name = "lbl1T"
        Me.lbl1T.Size = New System.Drawing.Size(105, 13)
        Me.lbl1T.TabIndex = 5
        Me.lbl1T.Text = ".NET Framework:"
        '
        'lbl2T
        '
        Me.lbl2T.AutoSize = True
        Me.lbl2T.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2T.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl2T.Location = New System.Drawing.Point(25, 87)
        Me.lbl2T.Name = "lbl2T"
        Me.lbl2T.Size = New System.Drawing.Size(76, 13)
        Me.lbl2T.TabIndex = 6
        Me.lbl2T.Text = "SQL Server:"
        '
        'lbl3text
        '
        Me.lbl3text.AutoSize = True
        Me.lbl3text.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3text.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl3text.Location = New System.Drawing.Point(25, 150)
        Me.lbl3text.Name = "lbl3text"
        Me.lbl3text.Size = New System.Drawing.Size(64, 13)
        Me.lbl3text.TabIndex = 7
        Me.lbl3text.Text = "Accounts:"
        '
        'lbl4T
        '
        Me.lbl4T.AutoSize = True
        Me.lbl4T.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4T.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl4T.Location = New System.Drawing.Point(25, 204)
        Me.lbl4T.Name = "lbl4T"
        Me.lbl4T.Size = New System.Drawing.Size(71, 13)
        Me.lbl4T.TabIndex = 8
        Me.lbl4T.Text = "Passwords:"
        '
        'RTBR1
        '
        Me.RTBR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RTBR1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTBR1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.RTBR1.Location = New System.Drawing.Point(135, 37)
        Me.RTBR1.Name = "RTBR1"
        Me.RTBR1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTBR1.Size = New System.Drawing.Size(157, 39)
        Me.RTBR1.TabIndex = 13
        Me.RTBR1.Text = "Microsoft .NET Framework Version 2.0.50727    <<<http://www.microsoft.com/downl" & _
            "oads/details.aspx?FamilyID=0856eacb-4362-4b0d-8edd-aab15c5e04f5&displaylang=en>>>"
        '
        'RTBR2
        '
        Me.RTBR2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RTBR2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTBR2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.RTBR2.Location = New System.Drawing.Point(135, 94)
        Me.RTBR2.Name = "RTBR2"
        Me.RTBR2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTBR2.Size = New System.Drawing.Size(157, 39)
        Me.RTBR2.TabIndex = 14
        Me.RTBR2.Text = "Microsoft SQL Server 2000 & 2005"
        '
        'RTBR3
        '
        Me.RTBR3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RTBR3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTBR3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.RTBR3.Location = New System.Drawing.Point(135, 150)
        Me.RTBR3.Name = "RTBR3"
        Me.RTBR3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTBR3.Size = New System.Drawing.Size(157, 39)
        Me.RTBR3.TabIndex = 15
        Me.RTBR3.Text = "Microsoft SQL Server accounts only.  Does not work with windows accounts.  Code o" & _
            "nly allows current sql server users to change their own account password."
        '
        'RTBR4
        '
        Me.RTBR4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RTBR4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTBR4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.RTBR4.Location = New System.Drawing.Point(135, 206)
        Me.RTBR4.Name = "RTBR4"
        Me.RTBR4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTBR4.Size = New System.Drawing.Size(157, 39)
        Me.RTBR4.TabIndex = 16
        Me.RTBR4.Text = resources.GetString("RTBR4.Text")
        '
        'frmRequirements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(304, 267)
        Me.Controls.Add(Me.RTBR4)
        Me.Controls.Add(Me.RTBR3)
        Me.Controls.Add(Me.RTBR2)
        Me.Controls.Add(Me.RTBR1)
        Me.Controls.Add(Me.lbl4T)
        Me.Controls.Add(Me.lbl3text)
        Me.Controls.Add(Me.lbl2T)
        Me.Controls.Add(Me.lbl1T)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRequirements"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Requirements"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl1T As System.Windows.Forms.Label
    Friend WithEvents lbl2T As System.Windows.Forms.Label
    Friend WithEvents lbl3text As System.Windows.Forms.Label
    Friend WithEvents lbl4T As System.Windows.Forms.Label
    Friend WithEvents RTBR1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RTBR2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RTBR3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RTBR4 As System.Windows.Forms.RichTextBox
End Class
