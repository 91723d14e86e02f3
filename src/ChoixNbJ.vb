''' <summary>
''' Records the chosen player count as three Boolean flags, then opens the first player's role
''' screen or returns to Main.
''' </summary>
Public Class ChoixNbJ
    Public Choix2J As Boolean
    Public Choix3J As Boolean
    Public Choix4J As Boolean
    Private Sub cmdRetour_Click(sender As Object, e As EventArgs) Handles cmdRetour.Click
        Me.Close()
        Main.Visible = True
    End Sub

    Private Sub cmdValider_Click(sender As Object, e As EventArgs) Handles cmdValider.Click
        ' Only a checked option sets its flag; unchecked options leave their flags as they were.
        If opt2J.Checked = True Then
            Choix2J = True
        End If
        If opt3J.Checked = True Then
            Choix3J = True
        End If
        If opt4J.Checked = True Then
            Choix4J = True
        End If
        Rôle_joueur1.Show()
        ' Hidden rather than closed, so the form and its flags stay in place.
        Me.Visible = False
    End Sub
End Class
