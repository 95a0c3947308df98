<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RockPaperScissors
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
        Me.picComputer = New System.Windows.Forms.PictureBox()
        Me.picUser = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnScissors = New System.Windows.Forms.RadioButton()
        Me.btnPaper = New System.Windows.Forms.RadioButton()
        Me.btnRock = New System.Windows.Forms.RadioButton()
        Me.btnPlay = New System.Windows.Forms.Button()
        Me.lblTokens = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblMyPoints = New System.Windows.Forms.Label()
        Me.lblCPUPoints = New System.Windows.Forms.Label()
        CType(Me.picComputer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(243, 154)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "VS"
        '
        'picComputer
        '
        Me.picComputer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picComputer.Location = New System.Drawing.Point(270, 154)
        Me.picComputer.Name = "picComputer"
        Me.picComputer.Size = New System.Drawing.Size(216, 113)
        Me.picComputer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picComputer.TabIndex = 10
        Me.picComputer.TabStop = False
        '
        'picUser
        '
        Me.picUser.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picUser.Location = New System.Drawing.Point(16, 154)
        Me.picUser.Name = "picUser"
        Me.picUser.Size = New System.Drawing.Size(219, 113)
        Me.picUser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picUser.TabIndex = 9
        Me.picUser.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnScissors)
        Me.GroupBox1.Controls.Add(Me.btnPaper)
        Me.GroupBox1.Controls.Add(Me.btnRock)
        Me.GroupBox1.Location = New System.Drawing.Point(310, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(143, 92)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Weapon"
        '
        'btnScissors
        '
        Me.btnScissors.AutoSize = True
        Me.btnScissors.Location = New System.Drawing.Point(7, 67)
        Me.btnScissors.Name = "btnScissors"
        Me.btnScissors.Size = New System.Drawing.Size(64, 17)
        Me.btnScissors.TabIndex = 2
        Me.btnScissors.TabStop = True
        Me.btnScissors.Text = "Scissors"
        Me.btnScissors.UseVisualStyleBackColor = True
        '
        'btnPaper
        '
        Me.btnPaper.AutoSize = True
        Me.btnPaper.Location = New System.Drawing.Point(7, 43)
        Me.btnPaper.Name = "btnPaper"
        Me.btnPaper.Size = New System.Drawing.Size(53, 17)
        Me.btnPaper.TabIndex = 1
        Me.btnPaper.TabStop = True
        Me.btnPaper.Text = "Paper"
        Me.btnPaper.UseVisualStyleBackColor = True
        '
        'btnRock
        '
        Me.btnRock.AutoSize = True
        Me.btnRock.Location = New System.Drawing.Point(6, 19)
        Me.btnRock.Name = "btnRock"
        Me.btnRock.Size = New System.Drawing.Size(51, 17)
        Me.btnRock.TabIndex = 0
        Me.btnRock.TabStop = True
        Me.btnRock.Text = "Rock"
        Me.btnRock.UseVisualStyleBackColor = True
        '
        'btnPlay
        '
        Me.btnPlay.Location = New System.Drawing.Point(91, 67)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(75, 23)
        Me.btnPlay.TabIndex = 7
        Me.btnPlay.Text = "Play Game"
        Me.btnPlay.UseVisualStyleBackColor = True
        '
        'lblTokens
        '
        Me.lblTokens.AutoSize = True
        Me.lblTokens.Location = New System.Drawing.Point(474, 9)
        Me.lblTokens.Name = "lblTokens"
        Me.lblTokens.Size = New System.Drawing.Size(13, 13)
        Me.lblTokens.TabIndex = 16
        Me.lblTokens.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(428, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Tokens:"
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(12, 273)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(45, 23)
        Me.btnBack.TabIndex = 17
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(102, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 20)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "You"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(340, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 20)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Computer"
        '
        'lblMyPoints
        '
        Me.lblMyPoints.AutoSize = True
        Me.lblMyPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyPoints.Location = New System.Drawing.Point(83, 273)
        Me.lblMyPoints.Name = "lblMyPoints"
        Me.lblMyPoints.Size = New System.Drawing.Size(57, 20)
        Me.lblMyPoints.TabIndex = 20
        Me.lblMyPoints.Text = "Points:"
        '
        'lblCPUPoints
        '
        Me.lblCPUPoints.AutoSize = True
        Me.lblCPUPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPUPoints.Location = New System.Drawing.Point(340, 273)
        Me.lblCPUPoints.Name = "lblCPUPoints"
        Me.lblCPUPoints.Size = New System.Drawing.Size(57, 20)
        Me.lblCPUPoints.TabIndex = 21
        Me.lblCPUPoints.Text = "Points:"
        '
        'RockPaperScissors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(498, 301)
        Me.Controls.Add(Me.lblCPUPoints)
        Me.Controls.Add(Me.lblMyPoints)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.lblTokens)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.picComputer)
        Me.Controls.Add(Me.picUser)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnPlay)
        Me.Name = "RockPaperScissors"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RockPaperScissors"
        CType(Me.picComputer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents picComputer As System.Windows.Forms.PictureBox
    Friend WithEvents picUser As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnScissors As System.Windows.Forms.RadioButton
    Friend WithEvents btnPaper As System.Windows.Forms.RadioButton
    Friend WithEvents btnRock As System.Windows.Forms.RadioButton
    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents lblTokens As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblMyPoints As System.Windows.Forms.Label
    Friend WithEvents lblCPUPoints As System.Windows.Forms.Label
End Class
