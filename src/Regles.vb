''' <summary>
''' Menu re-shows Main and closes the form, while Next opens Regles2 and only hides this form, so
''' Regles2 can re-show it.
''' </summary>
Public Class Regles

    Private Sub cmdMenu_Click(sender As Object, e As EventArgs) Handles cmdMenu.Click
        Main.Visible = True
        Me.Close()

    End Sub

    Private Sub cmdSuivant_Click_1(sender As Object, e As EventArgs) Handles cmdSuivant.Click

        Regles2.Show()
        Me.Visible = False

    End Sub
End Class
