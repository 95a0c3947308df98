Public Class FaceTests

    Private Shared Sub Pump()
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    Private Shared Function ScreenColour(at As Point) As Integer
        Using shot As New Bitmap(1, 1), copier = Graphics.FromImage(shot)
            copier.CopyFromScreen(at, Point.Empty, New Size(1, 1))
            Return shot.GetPixel(0, 0).ToArgb()
        End Using
    End Function

    <Fact>
    Public Sub OutlineDrawsTheFaceOnTheFormInTheChosenColourAndClearWhitensIt()
        OnUi(Sub()
                 Dim face = Forms.MakeAFace
                 face.Hide()
                 face.Show()
                 Pump()
                 Assert.True(face.ClientRectangle.Contains(face.picBox.Bounds))
                 Dim centre = face.picBox.PointToScreen(New Point(185, 185))
                 Dim edge = face.picBox.PointToScreen(New Point(20, 185))
                 face.radPurple.Checked = True
                 face.btnOutline.PerformClick()
                 Pump()
                 Assert.Equal(Color.Purple.ToArgb(), ScreenColour(centre))
                 Assert.Equal(Color.Purple.ToArgb(), ScreenColour(edge))
                 Assert.Equal(Color.Purple, face.picSmile.BackColor)
                 face.btnClear.PerformClick()
                 Pump()
                 Assert.Equal(Color.White.ToArgb(), ScreenColour(centre))
             End Sub)
    End Sub

    <Fact>
    Public Sub SmileFrownAndTearsPutTheirPicturesInFront()
        OnUi(Sub()
                 Dim face = Forms.MakeAFace
                 face.Show()
                 For Each button In {face.btnSmile, face.Button3, face.btnTears}
                     For Each picture In {face.picSmile, face.picTear1, face.picTear2}
                         picture.BackgroundImage = Nothing
                         picture.SendToBack()
                     Next
                     button.PerformClick()
                     Dim shown = If(button Is face.btnTears, {face.picTear1, face.picTear2}, {face.picSmile})
                     For Each picture In shown
                         Assert.NotNull(picture.BackgroundImage)
                         Assert.True(face.Controls.GetChildIndex(picture) < face.Controls.GetChildIndex(face.picBox), picture.Name)
                     Next
                 Next
             End Sub)
    End Sub
End Class
