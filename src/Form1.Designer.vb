<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnTokens = New System.Windows.Forms.Button()
        Me.btnMake36 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTokens = New System.Windows.Forms.Label()
        Me.btn7s = New System.Windows.Forms.Button()
        Me.btnRPS = New System.Windows.Forms.Button()
        Me.btnGuess = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.lblCode = New System.Windows.Forms.Label()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.btnFace = New System.Windows.Forms.Button()
        Me.btnBank = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(108, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 55)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Menu"
        '
        'btnTokens
        '
        Me.btnTokens.BackColor = System.Drawing.Color.Red
        Me.btnTokens.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTokens.ForeColor = System.Drawing.Color.White
        Me.btnTokens.Location = New System.Drawing.Point(12, 82)
        Me.btnTokens.Name = "btnTokens"
        Me.btnTokens.Size = New System.Drawing.Size(109, 45)
        Me.btnTokens.TabIndex = 1
        Me.btnTokens.Text = "Get Tokens"
        Me.btnTokens.UseVisualStyleBackColor = False
        '
        'btnMake36
        '
        Me.btnMake36.BackColor = System.Drawing.Color.Red
        Me.btnMake36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMake36.ForeColor = System.Drawing.Color.White
        Me.btnMake36.Location = New System.Drawing.Point(226, 76)
        Me.btnMake36.Name = "btnMake36"
        Me.btnMake36.Size = New System.Drawing.Size(109, 56)
        Me.btnMake36.TabIndex = 2
        Me.btnMake36.Text = "Make 36"
        Me.btnMake36.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(289, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Tokens:"
        '
        'lblTokens
        '
        Me.lblTokens.AutoSize = True
        Me.lblTokens.ForeColor = System.Drawing.Color.White
        Me.lblTokens.Location = New System.Drawing.Point(335, 13)
        Me.lblTokens.Name = "lblTokens"
        Me.lblTokens.Size = New System.Drawing.Size(13, 13)
        Me.lblTokens.TabIndex = 4
        Me.lblTokens.Text = "0"
        '
        'btn7s
        '
        Me.btn7s.BackColor = System.Drawing.Color.Red
        Me.btn7s.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7s.ForeColor = System.Drawing.Color.White
        Me.btn7s.Location = New System.Drawing.Point(226, 155)
        Me.btn7s.Name = "btn7s"
        Me.btn7s.Size = New System.Drawing.Size(109, 56)
        Me.btn7s.TabIndex = 5
        Me.btn7s.Text = "Lucky 7s"
        Me.btn7s.UseVisualStyleBackColor = False
        '
        'btnRPS
        '
        Me.btnRPS.BackColor = System.Drawing.Color.Red
        Me.btnRPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRPS.ForeColor = System.Drawing.Color.White
        Me.btnRPS.Location = New System.Drawing.Point(12, 155)
        Me.btnRPS.Name = "btnRPS"
        Me.btnRPS.Size = New System.Drawing.Size(189, 56)
        Me.btnRPS.TabIndex = 6
        Me.btnRPS.Text = "Rock, Paper, Scissors"
        Me.btnRPS.UseVisualStyleBackColor = False
        '
        'btnGuess
        '
        Me.btnGuess.BackColor = System.Drawing.Color.Red
        Me.btnGuess.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuess.ForeColor = System.Drawing.Color.White
        Me.btnGuess.Location = New System.Drawing.Point(12, 237)
        Me.btnGuess.Name = "btnGuess"
        Me.btnGuess.Size = New System.Drawing.Size(109, 56)
        Me.btnGuess.TabIndex = 7
        Me.btnGuess.Text = "Guess My Number"
        Me.btnGuess.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(143, 237)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(192, 56)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Noughts and Crosses (2 Player)"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(138, 52)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(20, 20)
        Me.btn1.TabIndex = 9
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(164, 52)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(20, 20)
        Me.btn2.TabIndex = 10
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Location = New System.Drawing.Point(190, 52)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(20, 20)
        Me.btn3.TabIndex = 11
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(138, 79)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(20, 20)
        Me.btn4.TabIndex = 12
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Location = New System.Drawing.Point(164, 79)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(20, 20)
        Me.btn5.TabIndex = 13
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.Location = New System.Drawing.Point(190, 79)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(20, 20)
        Me.btn6.TabIndex = 14
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.Location = New System.Drawing.Point(138, 105)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(20, 20)
        Me.btn7.TabIndex = 15
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.Location = New System.Drawing.Point(164, 105)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(20, 20)
        Me.btn8.TabIndex = 16
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btn9
        '
        Me.btn9.Location = New System.Drawing.Point(190, 105)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(20, 20)
        Me.btn9.TabIndex = 17
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = True
        '
        'lblCode
        '
        Me.lblCode.AutoSize = True
        Me.lblCode.BackColor = System.Drawing.Color.White
        Me.lblCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCode.ForeColor = System.Drawing.Color.Black
        Me.lblCode.Location = New System.Drawing.Point(25, 34)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(49, 13)
        Me.lblCode.TabIndex = 18
        Me.lblCode.Text = "0000000"
        '
        'btn0
        '
        Me.btn0.Location = New System.Drawing.Point(164, 131)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(20, 20)
        Me.btn0.TabIndex = 19
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(190, 131)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(20, 20)
        Me.btnClear.TabIndex = 20
        Me.btnClear.Text = "C"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(24, 56)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 19)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Go"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(290, 29)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(56, 22)
        Me.btnRefresh.TabIndex = 22
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'btnFace
        '
        Me.btnFace.BackColor = System.Drawing.Color.Red
        Me.btnFace.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFace.ForeColor = System.Drawing.Color.White
        Me.btnFace.Location = New System.Drawing.Point(226, 309)
        Me.btnFace.Name = "btnFace"
        Me.btnFace.Size = New System.Drawing.Size(109, 56)
        Me.btnFace.TabIndex = 23
        Me.btnFace.Text = "Draw a Face"
        Me.btnFace.UseVisualStyleBackColor = False
        '
        'btnBank
        '
        Me.btnBank.BackColor = System.Drawing.Color.Red
        Me.btnBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBank.ForeColor = System.Drawing.Color.White
        Me.btnBank.Location = New System.Drawing.Point(12, 309)
        Me.btnBank.Name = "btnBank"
        Me.btnBank.Size = New System.Drawing.Size(109, 56)
        Me.btnBank.TabIndex = 24
        Me.btnBank.Text = "Bank"
        Me.btnBank.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(361, 371)
        Me.Controls.Add(Me.btnBank)
        Me.Controls.Add(Me.btnFace)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.lblCode)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnGuess)
        Me.Controls.Add(Me.btnRPS)
        Me.Controls.Add(Me.btn7s)
        Me.Controls.Add(Me.lblTokens)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnMake36)
        Me.Controls.Add(Me.btnTokens)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnTokens As System.Windows.Forms.Button
    Friend WithEvents btnMake36 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTokens As System.Windows.Forms.Label
    Friend WithEvents btn7s As System.Windows.Forms.Button
    Friend WithEvents btnRPS As System.Windows.Forms.Button
    Friend WithEvents btnGuess As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents lblCode As System.Windows.Forms.Label
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnFace As System.Windows.Forms.Button
    Friend WithEvents btnBank As System.Windows.Forms.Button

End Class
