Module GlobalVariables
    ' The player's balance, set to 10 by Form1_Load.
    Public tokens As Integer
    ' The name asked for at the start.
    Public name1 As String
End Module
