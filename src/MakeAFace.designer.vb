<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MakeAFace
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
        Me.btnOutline = New System.Windows.Forms.Button()
        Me.picBox = New System.Windows.Forms.PictureBox()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.radYellow = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.radPurple = New System.Windows.Forms.RadioButton()
        Me.radRed = New System.Windows.Forms.RadioButton()
        Me.btnSmile = New System.Windows.Forms.Button()
        Me.btnNormEyes = New System.Windows.Forms.Button()
        Me.btnSlitEyes = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnDiagEyes = New System.Windows.Forms.Button()
        Me.btnTears = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.picTear1 = New System.Windows.Forms.PictureBox()
        Me.picTear2 = New System.Windows.Forms.PictureBox()
        Me.picSmile = New System.Windows.Forms.PictureBox()
        CType(Me.picBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.picTear1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTear2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSmile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOutline
        '
        Me.btnOutline.Location = New System.Drawing.Point(403, 118)
        Me.btnOutline.Name = "btnOutline"
        Me.btnOutline.Size = New System.Drawing.Size(110, 23)
        Me.btnOutline.TabIndex = 0
        Me.btnOutline.Text = "Outline"
        Me.btnOutline.UseVisualStyleBackColor = True
        '
        'picBox
        '
        Me.picBox.BackColor = System.Drawing.Color.White
        Me.picBox.Location = New System.Drawing.Point(0, 0)
        Me.picBox.Name = "picBox"
        Me.picBox.Size = New System.Drawing.Size(370, 399)
        Me.picBox.TabIndex = 1
        Me.picBox.TabStop = False
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(419, 357)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 2
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'radYellow
        '
        Me.radYellow.AutoSize = True
        Me.radYellow.Location = New System.Drawing.Point(6, 22)
        Me.radYellow.Name = "radYellow"
        Me.radYellow.Size = New System.Drawing.Size(56, 17)
        Me.radYellow.TabIndex = 3
        Me.radYellow.TabStop = True
        Me.radYellow.Text = "Yellow"
        Me.radYellow.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radPurple)
        Me.GroupBox1.Controls.Add(Me.radRed)
        Me.GroupBox1.Controls.Add(Me.radYellow)
        Me.GroupBox1.Location = New System.Drawing.Point(378, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(151, 100)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Face Colour"
        '
        'radPurple
        '
        Me.radPurple.AutoSize = True
        Me.radPurple.Location = New System.Drawing.Point(6, 68)
        Me.radPurple.Name = "radPurple"
        Me.radPurple.Size = New System.Drawing.Size(55, 17)
        Me.radPurple.TabIndex = 6
        Me.radPurple.TabStop = True
        Me.radPurple.Text = "Purple"
        Me.radPurple.UseVisualStyleBackColor = True
        '
        'radRed
        '
        Me.radRed.AutoSize = True
        Me.radRed.Location = New System.Drawing.Point(6, 45)
        Me.radRed.Name = "radRed"
        Me.radRed.Size = New System.Drawing.Size(45, 17)
        Me.radRed.TabIndex = 5
        Me.radRed.TabStop = True
        Me.radRed.Text = "Red"
        Me.radRed.UseVisualStyleBackColor = True
        '
        'btnSmile
        '
        Me.btnSmile.Location = New System.Drawing.Point(403, 234)
        Me.btnSmile.Name = "btnSmile"
        Me.btnSmile.Size = New System.Drawing.Size(110, 23)
        Me.btnSmile.TabIndex = 5
        Me.btnSmile.Text = "Smile"
        Me.btnSmile.UseVisualStyleBackColor = True
        '
        'btnNormEyes
        '
        Me.btnNormEyes.Location = New System.Drawing.Point(403, 147)
        Me.btnNormEyes.Name = "btnNormEyes"
        Me.btnNormEyes.Size = New System.Drawing.Size(110, 23)
        Me.btnNormEyes.TabIndex = 6
        Me.btnNormEyes.Text = "Normal Eyes"
        Me.btnNormEyes.UseVisualStyleBackColor = True
        '
        'btnSlitEyes
        '
        Me.btnSlitEyes.Location = New System.Drawing.Point(403, 176)
        Me.btnSlitEyes.Name = "btnSlitEyes"
        Me.btnSlitEyes.Size = New System.Drawing.Size(110, 23)
        Me.btnSlitEyes.TabIndex = 7
        Me.btnSlitEyes.Text = "Slit Eyes"
        Me.btnSlitEyes.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(419, 328)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 8
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnDiagEyes
        '
        Me.btnDiagEyes.Location = New System.Drawing.Point(403, 205)
        Me.btnDiagEyes.Name = "btnDiagEyes"
        Me.btnDiagEyes.Size = New System.Drawing.Size(110, 23)
        Me.btnDiagEyes.TabIndex = 9
        Me.btnDiagEyes.Text = "Diagonal Slit Eyes"
        Me.btnDiagEyes.UseVisualStyleBackColor = True
        '
        'btnTears
        '
        Me.btnTears.Location = New System.Drawing.Point(403, 292)
        Me.btnTears.Name = "btnTears"
        Me.btnTears.Size = New System.Drawing.Size(110, 23)
        Me.btnTears.TabIndex = 10
        Me.btnTears.Text = "Tears"
        Me.btnTears.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(403, 263)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 23)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Frown"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'picTear1
        '
        Me.picTear1.BackColor = System.Drawing.Color.Transparent
        Me.picTear1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picTear1.ErrorImage = Nothing
        Me.picTear1.InitialImage = Nothing
        Me.picTear1.Location = New System.Drawing.Point(220, 175)
        Me.picTear1.Name = "picTear1"
        Me.picTear1.Size = New System.Drawing.Size(77, 92)
        Me.picTear1.TabIndex = 12
        Me.picTear1.TabStop = False
        '
        'picTear2
        '
        Me.picTear2.BackColor = System.Drawing.Color.Transparent
        Me.picTear2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picTear2.ErrorImage = Nothing
        Me.picTear2.InitialImage = Nothing
        Me.picTear2.Location = New System.Drawing.Point(101, 179)
        Me.picTear2.Name = "picTear2"
        Me.picTear2.Size = New System.Drawing.Size(77, 92)
        Me.picTear2.TabIndex = 13
        Me.picTear2.TabStop = False
        '
        'picSmile
        '
        Me.picSmile.BackColor = System.Drawing.Color.Transparent
        Me.picSmile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picSmile.Location = New System.Drawing.Point(41, 277)
        Me.picSmile.Name = "picSmile"
        Me.picSmile.Size = New System.Drawing.Size(276, 60)
        Me.picSmile.TabIndex = 14
        Me.picSmile.TabStop = False
        '
        'MakeAFace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(541, 404)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnTears)
        Me.Controls.Add(Me.btnDiagEyes)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnSlitEyes)
        Me.Controls.Add(Me.btnNormEyes)
        Me.Controls.Add(Me.btnSmile)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.picBox)
        Me.Controls.Add(Me.btnOutline)
        Me.Controls.Add(Me.picTear1)
        Me.Controls.Add(Me.picTear2)
        Me.Controls.Add(Me.picSmile)
        Me.Name = "MakeAFace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emoji Creator"
        CType(Me.picBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.picTear1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTear2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSmile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOutline As System.Windows.Forms.Button
    Friend WithEvents picBox As System.Windows.Forms.PictureBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents radYellow As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radPurple As System.Windows.Forms.RadioButton
    Friend WithEvents radRed As System.Windows.Forms.RadioButton
    Friend WithEvents btnSmile As System.Windows.Forms.Button
    Friend WithEvents btnNormEyes As System.Windows.Forms.Button
    Friend WithEvents btnSlitEyes As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnDiagEyes As System.Windows.Forms.Button
    Friend WithEvents btnTears As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents picTear1 As System.Windows.Forms.PictureBox
    Friend WithEvents picTear2 As System.Windows.Forms.PictureBox
    Friend WithEvents picSmile As System.Windows.Forms.PictureBox
End Class
