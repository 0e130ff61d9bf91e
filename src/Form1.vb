''' <summary>
''' Runs a number-guessing game: the new-number button draws a secret value and enables input, each
''' submit shows a higher/lower hint, and a correct guess or the reveal button ends the round by
''' disabling the controls. The bounds are public so the settings form can change them, and a change
''' applies at the next draw.
''' </summary>
Public Class Form1
    Dim randomValue As Integer
    Public upperbound As Integer = 100
    Public lowerbound As Integer = 1
    Private Sub bSubmit_Click(sender As Object, e As EventArgs) Handles bSubmit.Click
        If nudMain.Value < randomValue Then
            lHint.Text = "Higher!"
        ElseIf nudMain.Value > randomValue Then
            lHint.Text = "Lower!"
        End If

        If nudMain.Value = randomValue Then
            lMadeIt.Visible = True
            nudMain.Enabled = False
            bSubmit.Enabled = False
            bTmtn.Enabled = False
            lHint.ResetText()
        End If
    End Sub

    Private Sub bNNumber_Click(sender As Object, e As EventArgs) Handles bNNumber.Click

        Randomize()
        ' Rnd returns a value in [0,1), so with bounds 1 and 100 the floor of 100 times Rnd is 0
        ' to 99, which is shifted to 1 to 100 inclusive.
        randomValue = CInt(Math.Floor((upperbound - lowerbound + 1) * Rnd())) + lowerbound
        bSubmit.Enabled = True
        nudMain.Enabled = True
        lMadeIt.Visible = False
        bTmtn.Enabled = True
        lHint.ResetText()
    End Sub

    Private Sub bSettings_Click(sender As Object, e As EventArgs) Handles bSettings.Click
        Form2.Show()
        lHint.ResetText()
    End Sub

    Private Sub bTmtn_Click(sender As Object, e As EventArgs) Handles bTmtn.Click
        Dialog1.lNumber.Text = randomValue
        Dialog1.Show()
        lMadeIt.Visible = True
        nudMain.Enabled = False
        bSubmit.Enabled = False
        bTmtn.Enabled = False
        lHint.Text = ""
    End Sub

End Class
