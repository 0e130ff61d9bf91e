''' <summary>
''' Checks that the chosen minimum is below the maximum, then copies the range into Form1's bounds
''' and guess spinner limits and closes. Equal or inverted values only show an error.
''' </summary>
Public Class Form2
    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        If nudMinNumber.Value >= nudMaxNumber.Value Then
            MessageBox.Show("The Value that you entered is not valid!", "Not valid!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Form1.upperbound = nudMaxNumber.Value
            Form1.lowerbound = nudMinNumber.Value
            Form1.nudMain.Minimum = nudMinNumber.Value
            Form1.nudMain.Maximum = nudMaxNumber.Value
            Me.Close()
        End If
    End Sub
End Class
