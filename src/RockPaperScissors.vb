''' <summary>
''' Runs paid rounds of rock-paper-scissors against a random computer choice, spending from the
''' token count held in GlobalVariables and shown in lblTokens. On play, the checked radio button
''' becomes a code from 1 to 3 and the computer gets a random code in the same range. Both codes
''' load their pictures from the startup folder, then decide who scores. Points are kept in this
''' form's fields, while the token count is shared.
''' </summary>
Public Class RockPaperScissors
    Dim weaponStore As Integer
    Dim cpuWeaponStore As Integer
    Dim userPicture, cpuPicture As String
    Dim myPoints, CPUPoints As Integer

    Private Sub btnPlay_Click(sender As Object, e As EventArgs) Handles btnPlay.Click
        If GlobalVariables.tokens >= 1 Then
            ' The token is taken before the weapon is checked, so the branch with no weapon
            ' selected refunds it and exits; a missing choice costs nothing.
            GlobalVariables.tokens = GlobalVariables.tokens - 1
            lblTokens.Text = GlobalVariables.tokens
            If btnRock.Checked = True Then
                weaponStore = 1
                userPicture = "rock.jpg"
            ElseIf btnPaper.Checked = True Then
                weaponStore = 2
                userPicture = "paper.jpg"
            ElseIf btnScissors.Checked = True Then
                weaponStore = 3
                userPicture = "scissors.jpg"
            Else
                MessageBox.Show("Please select a weapon")
                GlobalVariables.tokens = GlobalVariables.tokens + 1
                lblTokens.Text = GlobalVariables.tokens
                Exit Sub
            End If
            ' The previous image is disposed before it is replaced, so each round does not leave
            ' an undisposed image loaded from file.
            picUser.BackgroundImage?.Dispose()
            picUser.BackgroundImage = Image.FromFile(IO.Path.Combine(Application.StartupPath, userPicture))

            Randomize()
            ' Rnd gives a value in [0,1), so Int(Rnd()*3)+1 is 1, 2 or 3; for example, Rnd 0.7
            ' gives 2.1, then 2, then 3 (scissors).
            cpuWeaponStore = Int(Rnd() * 3) + 1
            If cpuWeaponStore = 1 Then
                cpuPicture = "rock.jpg"
            ElseIf cpuWeaponStore = 2 Then
                cpuPicture = "paper.jpg"
            ElseIf cpuWeaponStore = 3 Then
                cpuPicture = "scissors.jpg"
            End If
            picComputer.BackgroundImage?.Dispose()
            picComputer.BackgroundImage = Image.FromFile(IO.Path.Combine(Application.StartupPath, cpuPicture))

            ' With 1 rock, 2 paper and 3 scissors, each code loses to the next one cyclically, and
            ' 3 loses to 1. Equal codes fall through to Draw.
            If weaponStore = 1 And cpuWeaponStore = 2 Then
                MessageBox.Show("Computer Wins!")
                CPUPoints = CPUPoints + 1
            ElseIf weaponStore = 2 And cpuWeaponStore = 3 Then
                MessageBox.Show("Computer Wins!")
                CPUPoints = CPUPoints + 1
            ElseIf weaponStore = 3 And cpuWeaponStore = 1 Then
                MessageBox.Show("Computer Wins!")
                CPUPoints = CPUPoints + 1
            ElseIf weaponStore = 1 And cpuWeaponStore = 3 Then
                MessageBox.Show("You Win!")
                myPoints = myPoints + 1
            ElseIf weaponStore = 2 And cpuWeaponStore = 1 Then
                MessageBox.Show("You Win!")
                myPoints = myPoints + 1
            ElseIf weaponStore = 3 And cpuWeaponStore = 2 Then
                MessageBox.Show("You Win!")
                myPoints = myPoints + 1
            Else
                MessageBox.Show("Draw!")
            End If
        Else
            MessageBox.Show("Not enough tokens!")
        End If
        ' The labels refresh even when there were not enough tokens.
        lblMyPoints.Text = "Points: " & myPoints
        lblCPUPoints.Text = "Points: " & CPUPoints

    End Sub

    Private Sub RockPaperScissors_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTokens.Text = GlobalVariables.tokens
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        ' The form is hidden rather than closed.
        Me.Hide()
        Form1.Show()
    End Sub
End Class
