<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Lucky7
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
        Me.LblNumber1 = New System.Windows.Forms.Label()
        Me.LblNumber2 = New System.Windows.Forms.Label()
        Me.LblNumber3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblTokens = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl7s = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LblNumber1
        '
        Me.LblNumber1.AutoSize = True
        Me.LblNumber1.BackColor = System.Drawing.Color.White
        Me.LblNumber1.Font = New System.Drawing.Font("Ravie", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNumber1.ForeColor = System.Drawing.Color.Red
        Me.LblNumber1.Location = New System.Drawing.Point(32, 54)
        Me.LblNumber1.Name = "LblNumber1"
        Me.LblNumber1.Size = New System.Drawing.Size(49, 50)
        Me.LblNumber1.TabIndex = 7
        Me.LblNumber1.Text = "7"
        '
        'LblNumber2
        '
        Me.LblNumber2.AutoSize = True
        Me.LblNumber2.BackColor = System.Drawing.Color.White
        Me.LblNumber2.Font = New System.Drawing.Font("Ravie", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNumber2.ForeColor = System.Drawing.Color.Red
        Me.LblNumber2.Location = New System.Drawing.Point(118, 54)
        Me.LblNumber2.Name = "LblNumber2"
        Me.LblNumber2.Size = New System.Drawing.Size(49, 50)
        Me.LblNumber2.TabIndex = 6
        Me.LblNumber2.Text = "7"
        '
        'LblNumber3
        '
        Me.LblNumber3.AutoSize = True
        Me.LblNumber3.BackColor = System.Drawing.SystemColors.Control
        Me.LblNumber3.Font = New System.Drawing.Font("Ravie", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNumber3.ForeColor = System.Drawing.Color.Red
        Me.LblNumber3.Location = New System.Drawing.Point(204, 54)
        Me.LblNumber3.Name = "LblNumber3"
        Me.LblNumber3.Size = New System.Drawing.Size(49, 50)
        Me.LblNumber3.TabIndex = 5
        Me.LblNumber3.Text = "7"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Aqua
        Me.Button1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button1.Location = New System.Drawing.Point(58, 162)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(159, 45)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Play Lucky Seven"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'lblTokens
        '
        Me.lblTokens.AutoSize = True
        Me.lblTokens.Location = New System.Drawing.Point(256, 9)
        Me.lblTokens.Name = "lblTokens"
        Me.lblTokens.Size = New System.Drawing.Size(13, 13)
        Me.lblTokens.TabIndex = 14
        Me.lblTokens.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(210, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Tokens:"
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(12, 226)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(45, 23)
        Me.btnBack.TabIndex = 15
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(55, 129)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "You have gotten a 7"
        '
        'lbl7s
        '
        Me.lbl7s.AutoSize = True
        Me.lbl7s.Location = New System.Drawing.Point(159, 129)
        Me.lbl7s.Name = "lbl7s"
        Me.lbl7s.Size = New System.Drawing.Size(40, 13)
        Me.lbl7s.TabIndex = 17
        Me.lbl7s.Text = "0 times"
        '
        'Lucky7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.lbl7s)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.lblTokens)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblNumber1)
        Me.Controls.Add(Me.LblNumber2)
        Me.Controls.Add(Me.LblNumber3)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Lucky7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lucky7"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblNumber1 As System.Windows.Forms.Label
    Friend WithEvents LblNumber2 As System.Windows.Forms.Label
    Friend WithEvents LblNumber3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblTokens As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl7s As System.Windows.Forms.Label
End Class
