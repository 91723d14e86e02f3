''' <summary>
''' Lets the fourth player choose hunter or ghost and adds that choice to the shared game lists held
''' on player 1's screen, then opens colour selection; the menu button closes every role screen and
''' shows the main window again.
''' </summary>
Public Class Role_joueur_4

    Private Sub cmdMenu_Click(sender As Object, e As EventArgs) Handles cmdMenu.Click
        Me.Close()
        ChoixNbJ.Close()
        Rôle_joueur1.Close()
        Rôle_joueur_2.Close()
        Rôle_joueur_3.Close()
        Main.Visible = True
    End Sub

    Private Sub cmdValider_Click(sender As Object, e As EventArgs) Handles cmdValider.Click
        ' If no role is selected, nothing is registered and only the error label is set.
        If optChasseur.Checked = True Or optFantome.Checked = True Then


            If optChasseur.Checked = True Then

                ' Player 4 reuses the second hunter and ghost of player 1's screen, so both land
                ' in the same game lists.
                Rôle_joueur1.chasseur2.Nom = "joueur4"

                Rôle_joueur1.PhSociety.ListeChasseur.Add(Rôle_joueur1.chasseur2)
                Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.chasseur2)


            Else
                Rôle_joueur1.fantome2.Nom = "joueur4"

                Rôle_joueur1.PhSociety.ListeFantome.Add(Rôle_joueur1.fantome2)
                Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.fantome2)


            End If

            ChoixCouleur.Show()
            ' The form is hidden rather than closed, so it stays open while the colour screen
            ' runs.
            Me.Visible = False

        Else
            lbl_erreur.Text = "Veuillez sélectionner un rôle"
        End If
    End Sub

    Private Sub Role_joueur_4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_erreur.Text = ""
    End Sub
End Class
