''' <summary>
''' Records the third player's role, as a hunter or a ghost, or returns to Main through the menu
''' button. The chosen player object is named "joueur3" and added to the PhSociety lists held by
''' Rôle_joueur1. Which object is used (chasseur1, chasseur2, fantome1 or fantome2) depends on the
''' player count in ChoixNbJ and on the options players 1 and 2 checked on their own forms. A
''' three-player game then goes on to ChoixCouleur. A four-player game goes on to Role_joueur_4,
''' with the option for the role that is now full disabled there.
''' </summary>
Public Class Rôle_joueur_3
    ''' <summary>
    ''' Closes this form and the other setup forms, then makes the existing Main form visible again
    ''' rather than opening a new one.
    ''' </summary>
    Private Sub cmdMenu_Click(sender As Object, e As EventArgs) Handles cmdMenu.Click
        Me.Close()
        ChoixNbJ.Close()
        Rôle_joueur1.Close()
        Rôle_joueur_2.Close()
        Role_joueur_4.Close()
        Main.Visible = True
    End Sub

    Private Sub cmdValider_Click(sender As Object, e As EventArgs) Handles cmdValider.Click
        ' Nothing is recorded until one option is checked; otherwise only the error label is set
        ' and the form stays open.
        If optChasseur.Checked = True Or optFantome.Checked = True Then
            ' In a three-player game the choice here maps to chasseur1 or fantome2, and colour
            ' choice follows straight away.
            If ChoixNbJ.Choix3J = True Then
                If optChasseur.Checked = True Then
                    Rôle_joueur1.chasseur1.Nom = "joueur3"
                    Rôle_joueur1.PhSociety.ListeChasseur.Add(Rôle_joueur1.chasseur1)
                    Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.chasseur1)
                    Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.chasseur1)
                Else
                    Rôle_joueur1.fantome2.Nom = "joueur3"
                    Rôle_joueur1.PhSociety.ListeFantome.Add(Rôle_joueur1.fantome2)
                    Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.fantome2)
                    Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.chasseur1)
                End If
                ChoixCouleur.Show()
                Me.Visible = False
            End If
            If ChoixNbJ.Choix4J = True Then
                ' When players 1 and 2 share a role, player 3 can only take the other one: the first
                ' object of that team.
                If Rôle_joueur1.optChasseur.Checked = True Then
                    ' Players 1 and 2 took different roles, so player 3 gets the second object of
                    ' the chosen team. The matching option on Role_joueur_4 is disabled, which
                    ' leaves player 4 only the other team.
                    If Rôle_joueur_2.optFantome.Checked = True Then
                        If optChasseur.Checked = True Then
                            Role_joueur_4.optChasseur.Enabled = False
                            Rôle_joueur1.chasseur2.Nom = "joueur3"
                            Rôle_joueur1.PhSociety.ListeChasseur.Add(Rôle_joueur1.chasseur2)
                            Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.chasseur2)
                        Else
                            If optFantome.Checked = True Then
                                Role_joueur_4.optFantome.Enabled = False
                                Rôle_joueur1.fantome2.Nom = "joueur3"
                                Rôle_joueur1.PhSociety.ListeFantome.Add(Rôle_joueur1.fantome2)
                                Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.fantome2)
                            End If
                        End If
                    Else
                        ' Example: players 1 and 2 are both hunters, so player 3 becomes fantome1,
                        ' whichever option is checked on this form.
                        Rôle_joueur1.fantome1.Nom = "joueur3"
                        Rôle_joueur1.PhSociety.ListeFantome.Add(Rôle_joueur1.fantome1)
                        Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.fantome1)
                    End If
                End If
                ' This mirrors the block above, with player 1 as a ghost.
                If Rôle_joueur1.optFantome.Checked = True Then
                    If Rôle_joueur_2.optChasseur.Checked = True Then
                        If optFantome.Checked = True Then
                            Role_joueur_4.optFantome.Enabled = False
                            Rôle_joueur1.fantome2.Nom = "joueur3"
                            Rôle_joueur1.PhSociety.ListeFantome.Add(Rôle_joueur1.fantome2)
                            Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.fantome2)
                        Else
                            If optChasseur.Checked = True Then
                                Role_joueur_4.optChasseur.Enabled = False
                                Rôle_joueur1.chasseur2.Nom = "joueur3"
                                Rôle_joueur1.PhSociety.ListeChasseur.Add(Rôle_joueur1.chasseur2)
                                Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.chasseur2)
                            End If
                        End If
                    Else
                        ' Both earlier players are ghosts, so player 3 becomes chasseur1,
                        ' whichever option is checked here.
                        Rôle_joueur1.chasseur1.Nom = "joueur3"
                        Rôle_joueur1.PhSociety.ListeChasseur.Add(Rôle_joueur1.chasseur1)
                        Rôle_joueur1.PhSociety.ListeJoueur.Add(Rôle_joueur1.chasseur1)
                    End If
                End If
                ' This form is hidden rather than closed, so its instance and option states stay
                ' as they were.
                Role_joueur_4.Show()
                Me.Visible = False
            End If
        Else
            lbl_erreur.Text = "Veuillez sélectionner un rôle"
        End If

    End Sub

    ''' <summary>
    ''' The error text is cleared each time the form loads.
    ''' </summary>
    Private Sub Rôle_joueur_3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_erreur.Text = ""
    End Sub
End Class
