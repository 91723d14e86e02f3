''' <summary>
''' Middle rules page: Menu re-shows Main, Next opens Regles3, and Previous makes the hidden Regles
''' visible again; each button then closes this form.
''' </summary>
Public Class Regles2

    Private Sub cmdMenu_Click(sender As Object, e As EventArgs) Handles cmdMenu.Click
        Main.Visible = True
        Me.Close()


    End Sub

    Private Sub cmdSuivant_Click(sender As Object, e As EventArgs) Handles cmdSuivant.Click

        Regles3.Show()
        Me.Close()

    End Sub

    Private Sub cmdPrecedent_Click(sender As Object, e As EventArgs) Handles cmdPrecedent.Click

        Regles.Visible = True
        Me.Close()

    End Sub
End Class
