Public Class FoundMario
    ' Shown over the menu by Go with the keypad code; the close box closes it.
End Class
