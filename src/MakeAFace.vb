Imports System.IO

Public Class MakeAFace

    Dim myGraphics As Graphics
    Dim myPen As Pen
    Dim myBrush As Brush

    Private Sub btnOutline_Click(sender As Object, e As EventArgs) Handles btnOutline.Click
        Dim width As Integer
        Dim x, y As Integer

        If radRed.Checked = True Then
            'sets parameters for red face outline and indicates only one colour to be drawn
            myPen = New Pen(Brushes.Red, 5)
            myBrush = New SolidBrush(Color.Red)
            ' The picture boxes take the face colour so they blend into the drawn face.
            picTear1.BackColor = Color.Red
            picTear2.BackColor = Color.Red
            picSmile.BackColor = Color.Red
        ElseIf radPurple.Checked = True Then
            'sets parameters for purple face outline and indicates only one colour to be drawn
            myPen = New Pen(Brushes.Purple, 5)
            myBrush = New SolidBrush(Color.Purple)
            picTear1.BackColor = Color.Purple
            picTear2.BackColor = Color.Purple
            picSmile.BackColor = Color.Purple
        Else
            'sets parameters for yellow (default) face outline and indicates only one colour to be drawn
            myPen = New Pen(Brushes.Yellow, 5)
            myBrush = New SolidBrush(Color.Yellow)
            picTear1.BackColor = Color.Yellow
            picTear2.BackColor = Color.Yellow
            picSmile.BackColor = Color.Yellow
        End If

        'sets variables and dimensions of circle
        width = picBox.Width
        ' Drawing through CreateGraphics is not kept: anything that makes the box repaint, such as
        ' covering or minimising the form, wipes the face.
        myGraphics = picBox.CreateGraphics
        ' x and y are never set, so they are 0. The circle is Width by Width, 370 by 370, inside a
        ' 399-high box, so 29 pixels stay white below it.
        myGraphics.DrawEllipse(myPen, x, y, width, width)
        myGraphics.FillEllipse(myBrush, x, y, width, width)

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub btnSmile_Click(sender As Object, e As EventArgs) Handles btnSmile.Click
        'opens smile pic
        ' Throws if smile.png is not in the program's folder.
        picSmile.BackgroundImage?.Dispose()
        picSmile.BackgroundImage = Image.FromFile(Path.Combine(Application.StartupPath, "smile.png"))
        'sends to front
        picSmile.BringToFront()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'opens frown pic in the same mouth box as the smile
        picSmile.BackgroundImage?.Dispose()
        picSmile.BackgroundImage = Image.FromFile(Path.Combine(Application.StartupPath, "frown.png"))
        picSmile.BringToFront()
    End Sub

    Private Sub btnNormEyes_Click(sender As Object, e As EventArgs) Handles btnNormEyes.Click

        Dim circWidth As Integer
        Dim x, y As Integer
        myPen = New Pen(Brushes.Brown, 5)
        myBrush = New SolidBrush(Color.Brown)

        'location of left eye
        x = picBox.Width / 3 - 7
        y = picBox.Height / 4

        'eye dimensions
        circWidth = 35

        'draws left eye
        myGraphics = picBox.CreateGraphics
        myGraphics.DrawEllipse(myPen, x, y, circWidth, circWidth + 20)
        myGraphics.FillEllipse(myBrush, x, y, circWidth, circWidth + 20)

        'location of right eye
        x = (picBox.Width / 3 - 7) * 2
        y = picBox.Height / 4
        circWidth = 35

        'draws right eye
        myGraphics.DrawEllipse(myPen, x, y, circWidth, circWidth + 20)
        myGraphics.FillEllipse(myBrush, x, y, circWidth, circWidth + 20)

    End Sub

    Private Sub btnSlitEyes_Click(sender As Object, e As EventArgs) Handles btnSlitEyes.Click

        Dim x, y, x2, y2 As Integer
        myPen = New Pen(Brushes.Brown, 20)

        'locations and sizes of slit lines
        'first line
        x = picBox.Width / 3 - 20
        y = picBox.Height / 3
        x2 = x + 67
        y2 = y

        'draws first line
        myGraphics = picBox.CreateGraphics()
        myGraphics.DrawLine(myPen, x, y, x2, y2)

        'second line
        x = (picBox.Width / 3 - 20) * 2
        y = picBox.Height / 3
        x2 = x + 67
        y2 = y

        'draws second line
        myGraphics = picBox.CreateGraphics()
        myGraphics.DrawLine(myPen, x, y, x2, y2)

    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click

        'clears the face picbox and sends the tear picboxes to the back
        myGraphics = picBox.CreateGraphics
        myGraphics.Clear(Color.White)
        ' The tears and the mouth go behind picBox.
        picTear1.SendToBack()
        picTear2.SendToBack()
        picSmile.SendToBack()

    End Sub

    Private Sub btnTears_Click(sender As Object, e As EventArgs) Handles btnTears.Click

        'opens tear pics
        picTear1.BackgroundImage?.Dispose()
        picTear1.BackgroundImage = Image.FromFile(Path.Combine(Application.StartupPath, "drop.png"))
        'brings to front
        picTear1.BringToFront()
        picTear2.BackgroundImage?.Dispose()
        picTear2.BackgroundImage = Image.FromFile(Path.Combine(Application.StartupPath, "drop.png"))
        picTear2.BringToFront()
    End Sub

    Private Sub btnDiagEyes_Click(sender As Object, e As EventArgs) Handles btnDiagEyes.Click

        Dim x, y, x2, y2 As Integer
        myPen = New Pen(Brushes.Brown, 20)

        'locations and sizes of slit lines
        'first line
        x = picBox.Width / 3 - 20
        y = picBox.Height / 4
        x2 = x + 67
        ' Left line goes from (103, 100) down to (170, 150). The right line rises from (207, 150)
        ' to (274, 100), mirroring it.
        y2 = y + 50

        'draws first line
        myGraphics = picBox.CreateGraphics()
        myGraphics.DrawLine(myPen, x, y, x2, y2)

        'second line
        x = (picBox.Width / 3 - 20) * 2
        y = picBox.Height / 4 + 50
        x2 = x + 67
        y2 = y - 50

        'draws second line
        myGraphics = picBox.CreateGraphics()
        myGraphics.DrawLine(myPen, x, y, x2, y2)

    End Sub
End Class
