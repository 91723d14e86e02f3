''' <summary>
''' Victory screen with two exits. Quitter closes the setup and board forms and shows Credits. Menu
''' also closes the colour, rules and credits forms, then makes Main visible again. Both handlers
''' close this screen.
''' </summary>
Friend Class Victoire_Chasseur
    ''' <summary>
    ''' Nothing is prepared when the screen loads.
    ''' </summary>
    Private Sub Victoire_Chasseur_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Quitter_Click(sender As Object, e As EventArgs) Handles btn_quitter.Click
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
        Credits.Show()
        Me.Close()
    End Sub

    Private Sub Menu_Click(sender As Object, e As EventArgs) Handles btnmenu.Click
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
        ' Main is made visible rather than shown afresh, the same way the role forms return to it.
        Main.Visible = True
    End Sub
End Class
