''' <summary>
''' Records which role, hunter or ghost, the second player picks. It assigns the matching role
''' object held on Rôle_joueur1 a name and adds it to PhSociety's list for that role and to its
''' general player list. Which object is used depends on the player-count flags on ChoixNbJ and on
''' player 1's choice. Some choices also disable an option on the forms of later players. With two
''' players the flow moves on to ChoixCouleur; with three or four it moves to Rôle_joueur_3.
''' </summary>
Public Class Rôle_joueur_2
    ''' <summary>
    ''' Returns to the main menu by closing this form, the player-count form and every other role
    ''' form, then showing Main again.
    ''' </summary>
    Private Sub cmdMenu_Click(sender As Object, e As EventArgs) Handles cmdMenu.Click
        Me.Close()
        ChoixNbJ.Close()
        Rôle_joueur1.Close()
        Rôle_joueur_3.Close()
        Role_joueur_4.Close()
        Main.Visible = True
    End Sub

    Private Sub cmdValider_Click(sender As Object, e As EventArgs) Handles cmdValider.Click
        ' Nothing is recorded unless one option is checked; otherwise the error label is filled
        ' and the form stays open.
        If optChasseur.Checked = True Or optFantome.Checked = True Then
            If ChoixNbJ.Choix3J = True Then
                ' With three players, a hunter choice takes chasseur1 and removes the hunter
                ' option from player 3's form, whatever player 1 chose.
                If optChasseur.Checked = True Then
                    Rôle_joueur_3.optChasseur.Enabled = False
                    Rôle_joueur1.chasseur1.Nom = "joueur2"
                    Rôle_joueur1.PhSociety.ListeChasseur.Add(Rôle_joueur1.chasseur1)
                    Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.chasseur1)

                ElseIf Rôle_joueur1.optFantome.Checked = True Then
                    If optFantome.Checked = True Then
                        Rôle_joueur_3.optFantome.Enabled = False
                        Rôle_joueur1.fantome2.Nom = "joueur2"
                        Rôle_joueur1.PhSociety.ListeFantome.Add(Rôle_joueur1.fantome2)
                        Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.fantome2)
                    End If
                Else
                    ' Player 2 is a ghost and player 1 is not, so fantome1 is used and player 3
                    ' keeps both options.
                    Rôle_joueur1.fantome1.Nom = "joueur2"
                    Rôle_joueur1.PhSociety.ListeFantome.Add(Rôle_joueur1.fantome1)
                    Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.fantome1)
                End If
                Rôle_joueur_3.Show()
                Me.Visible = False
            ElseIf ChoixNbJ.Choix2J = True Then
                If optChasseur.Checked = True Then
                    Rôle_joueur1.chasseur1.Nom = "joueur2"
                    Rôle_joueur1.PhSociety.ListeChasseur.Add(Rôle_joueur1.chasseur1)
                    Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.chasseur1)
                Else
                    Rôle_joueur1.fantome1.Nom = "joueur2"
                    Rôle_joueur1.PhSociety.ListeFantome.Add(Rôle_joueur1.fantome1)
                    Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.fantome1)
                End If
                ChoixCouleur.Show()
                Me.Visible = False
            ElseIf ChoixNbJ.Choix4J = True Then
                ' Player 3's options are re-enabled before the checks below, so only locks set in
                ' this pass remain.
                Rôle_joueur_3.optChasseur.Enabled = True
                Rôle_joueur_3.optFantome.Enabled = True
                ' Example: player 1 hunter and player 2 hunter gives chasseur2 and removes hunter
                ' from players 3 and 4; player 2 ghost instead gives fantome1 with no lock.
                If Rôle_joueur1.optChasseur.Checked = True Then
                    If optChasseur.Checked = True Then
                        Rôle_joueur_3.optChasseur.Enabled = False
                        Role_joueur_4.optChasseur.Enabled = False
                        Rôle_joueur1.chasseur2.Nom = "joueur2"
                        Rôle_joueur1.PhSociety.ListeChasseur.Add(Rôle_joueur1.chasseur2)
                        Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.chasseur2)
                    Else
                        Rôle_joueur1.fantome1.Nom = "joueur2"
                        Rôle_joueur1.PhSociety.ListeFantome.Add(Rôle_joueur1.fantome1)
                        Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.fantome1)
                    End If
                End If
                ' Mirror case for a ghost player 1. A matching choice takes fantome2 and locks
                ' ghost for players 3 and 4, while a hunter choice takes chasseur1.
                If Rôle_joueur1.optFantome.Checked = True Then
                    If optFantome.Checked = True Then
                        Rôle_joueur_3.optFantome.Enabled = False
                        Role_joueur_4.optFantome.Enabled = False
                        Rôle_joueur1.fantome2.Nom = "joueur2"
                        Rôle_joueur1.PhSociety.ListeFantome.Add(Rôle_joueur1.fantome2)
                        Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.fantome2)

                    Else
                        Rôle_joueur1.chasseur1.Nom = "joueur2"
                        Rôle_joueur1.PhSociety.ListeChasseur.Add(Rôle_joueur1.chasseur1)
                        Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.chasseur1)
                    End If
                End If
                Rôle_joueur_3.Show()
                Me.Visible = False
            End If
        Else
            lbl_erreur.Text = "Veuillez sélectionner un rôle"
        End If
    End Sub

    ''' <summary>
    ''' The form starts with an empty error label.
    ''' </summary>
    Private Sub Rôle_joueur_2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_erreur.Text = ""
    End Sub
End Class
