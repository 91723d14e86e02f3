''' <summary>
''' Ends play after the ghost's victory, offering two exits that both close the game's other forms
''' first. Quitter closes the board and role screens and shows Credits, while Menu closes every
''' listed screen, including rules and credits, and reveals Main.
''' </summary>
Friend Class Victoire_Fantome

    Private Sub Quitter_Click(sender As Object, e As EventArgs) Handles Btn_quitter.Click
        ' The game screens still open are closed, so that Menu on the credits starts a new game
        ' afresh.
        ChoixNbJ.Close()
        PlateauPlacementTuile.Close()
        PlateauPlacerFantome.Close()
        PlateauTuilesDetruites.Close()
        Rôle_joueur1.Close()
        Rôle_joueur_2.Close()
        Rôle_joueur_3.Close()
        Role_joueur_4.Close()
        Me.Close()
        Credits.Show()
    End Sub

    ''' <summary>
    ''' Unlike Quitter, this also closes the colour choices, Credits and the three rules pages, so
    ''' none of them is left open behind Main.
    ''' </summary>
    Private Sub Menu_Click_1(sender As Object, e As EventArgs) Handles BtnMenu.Click

        ChoixCouleur.Close()
        ChoixCouleurFantome.Close()
        ChoixNbJ.Close()
        Credits.Close()
        PlateauPlacementTuile.Close()
        PlateauPlacerFantome.Close()
        PlateauTuilesDetruites.Close()
        Regles.Close()
        Regles2.Close()
        Regles3.Close()
        Rôle_joueur1.Close()
        Rôle_joueur_2.Close()
        Rôle_joueur_3.Close()
        Role_joueur_4.Close()
        Me.Close()
        ' Main is only made visible again, not reopened, so it keeps its current state.
        Main.Visible = True

        Me.Close()
        Main.Visible = True
    End Sub

    Private Sub Victoire_Fantome_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
