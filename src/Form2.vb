Public Class Form2
    ' Shown over Make 36 when the dice make 36; the close box closes it.
End Class
