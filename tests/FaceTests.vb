''' <summary>
''' Tests the face-drawing form by reading pixels off the screen and by checking the z-order and
''' images of its picture boxes. ScreenColour polls the screen until the drawing appears, and each
''' test runs inside OnUi on the UI thread.
''' </summary>
Public Class FaceTests

    ''' <summary>
    ''' The colour on the screen at a point, read once the messages waiting for the forms have run
    ''' and it shows the colour expected, or after two seconds.
    ''' </summary>
    Private Shared Function ScreenColour(at As Point, expected As Color) As Integer
        Using shot As New Bitmap(1, 1), copier = Graphics.FromImage(shot)
            ' Up to 100 tries of 20 ms, about two seconds; DoEvents lets pending paint messages
            ' run before each one-pixel screen copy.
            For i = 1 To 100
                Application.DoEvents()
                Threading.Thread.Sleep(20)
                copier.CopyFromScreen(at, Point.Empty, New Size(1, 1))
                If shot.GetPixel(0, 0).ToArgb() = expected.ToArgb() Then Exit For
            Next
            ' Returns the last pixel read even when it never matched, so a failed assertion shows
            ' the colour actually seen.
            Return shot.GetPixel(0, 0).ToArgb()
        End Using
    End Function

    <Fact>
    Public Sub OutlineDrawsTheFaceOnTheFormInTheChosenColourAndClearWhitensIt()
        OnUi(Sub()
                 ' Hides every open form so none covers the face form's pixels.
                 For Each other In Application.OpenForms.Cast(Of Form).ToList()
                     other.Hide()
                 Next
                 Dim face = Forms.MakeAFace
                 face.Show()
                 ' The sampled points lie inside picBox, so picBox must fit within the form's
                 ' client area to be on screen.
                 Assert.True(face.ClientRectangle.Contains(face.picBox.Bounds))
                 ' Points in picBox's own coordinates, the centre at 185,185 and one on the left
                 ' at 20,185, are turned into screen points for copying.
                 Dim centre = face.picBox.PointToScreen(New Point(185, 185))
                 Dim edge = face.picBox.PointToScreen(New Point(20, 185))
                 face.radPurple.Checked = True
                 ' Before Outline the centre is white; after it both points are purple and
                 ' picSmile's back colour matches.
                 Assert.Equal(Color.White.ToArgb(), ScreenColour(centre, Color.White))
                 face.btnOutline.PerformClick()
                 Assert.Equal(Color.Purple.ToArgb(), ScreenColour(centre, Color.Purple))
                 Assert.Equal(Color.Purple.ToArgb(), ScreenColour(edge, Color.Purple))
                 Assert.Equal(Color.Purple, face.picSmile.BackColor)
                 face.btnClear.PerformClick()
                 Assert.Equal(Color.White.ToArgb(), ScreenColour(centre, Color.White))
             End Sub)
    End Sub

    <Fact>
    Public Sub SmileFrownAndTearsPutTheirPicturesInFrontAndClearPutsThemBehind()
        OnUi(Sub()
                 Dim face = Forms.MakeAFace
                 face.Show()
                 For Each button In {face.btnSmile, face.Button3, face.btnTears}
                     For Each picture In {face.picSmile, face.picTear1, face.picTear2}
                         ' Each button starts from pictures with no image that are sent behind
                         ' picBox, so the click alone must set them.
                         picture.BackgroundImage = Nothing
                         picture.SendToBack()
                     Next
                     button.PerformClick()
                     Dim shown = If(button Is face.btnTears, {face.picTear1, face.picTear2}, {face.picSmile})
                     For Each picture In shown
                         Assert.NotNull(picture.BackgroundImage)
                         ' A lower child index is nearer the front, so the shown pictures must be
                         ' in front of picBox.
                         Assert.True(face.Controls.GetChildIndex(picture) < face.Controls.GetChildIndex(face.picBox), picture.Name)
                     Next
                 Next
                 face.btnSmile.PerformClick()
                 face.btnClear.PerformClick()
                 For Each picture In {face.picSmile, face.picTear1, face.picTear2}
                     ' After Clear, every picture must be behind picBox again.
                     Assert.True(face.Controls.GetChildIndex(picture) > face.Controls.GetChildIndex(face.picBox), picture.Name)
                 Next
             End Sub)
    End Sub
End Class
