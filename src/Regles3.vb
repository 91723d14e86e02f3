''' <summary>
''' Last rules page: Menu re-shows Main and Previous reopens Regles2, and each then closes this
''' form.
''' </summary>
Public Class Regles3
    Private Sub cmdMenu_Click(sender As Object, e As EventArgs) Handles cmdMenu.Click
        Main.Visible = True
        Me.Close()
    End Sub

    Private Sub cmdPreced_Click(sender As Object, e As EventArgs) Handles cmdPreced.Click
        Regles2.Show()
        Me.Close()

    End Sub
End Class
