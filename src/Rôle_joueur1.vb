' Lets player 1 choose the hunter or ghost role and records that choice in the game object before
' showing the second player's form. On validation, the chosen object is renamed "joueur1" and
' added to the matching role list and to the player list. Depending on the player count from
' ChoixNbJ, options on the next role forms are disabled or re-enabled. The menu button closes
' every setup form and shows Main again.
Imports Bibliotheque
Public Class Rôle_joueur1
    ''' <summary>
    ''' Game object whose role and player lists receive the choice made here; its tiles are
    ''' initialised when the form loads.
    ''' </summary>
    Public PhSociety As Jeux = New Jeux(6, 6)
    Public chasseur1 As Chasseur = New Chasseur("ch1")
    Public chasseur2 As Chasseur = New Chasseur("ch2")
    Public fantome1 As Fantome = New Fantome("ft1")
    Public fantome2 As Fantome = New Fantome("ft2")


    Private Sub cmdMenu_Click(sender As Object, e As EventArgs) Handles cmdMenu.Click
        Me.Close()
        ' Closing the other setup forms too means none of them is left hidden behind Main.
        ChoixNbJ.Close()
        Rôle_joueur_2.Close()
        Rôle_joueur_3.Close()
        Role_joueur_4.Close()
        Main.Visible = True
    End Sub

    Private Sub cmdValider_Click(sender As Object, e As EventArgs) Handles cmdValider.Click

        ' Unless one option is checked, nothing is recorded and only the error label changes.
        If optChasseur.Checked = True Or optFantome.Checked = True Then
            If optChasseur.Checked = True Then


                ' With two players the second form cannot also pick hunter; with three, the third
                ' form is blocked as well.
                If ChoixNbJ.Choix2J = True Then

                    Rôle_joueur_2.optChasseur.Enabled = False
                    chasseur1.Nom = "joueur1"
                    PhSociety.ListeChasseur.Add(chasseur1)
                    PhSociety.ListeJoueur.Add(chasseur1)




                ElseIf ChoixNbJ.Choix3J = True Then

                    Rôle_joueur_2.optChasseur.Enabled = False
                    Rôle_joueur_3.optChasseur.Enabled = False
                    chasseur1.Nom = "joueur1"
                    PhSociety.ListeChasseur.Add(chasseur1)
                    PhSociety.ListeJoueur.Add(chasseur1)


                Else

                    chasseur1.Nom = "joueur1"
                    PhSociety.ListeChasseur.Add(chasseur1)
                    PhSociety.ListeJoueur.Add(chasseur1)


                End If

            End If




            If optFantome.Checked = True Then


                If ChoixNbJ.Choix2J = True Then

                    Rôle_joueur_2.optFantome.Enabled = False

                ElseIf ChoixNbJ.Choix3J = True Or ChoixNbJ.Choix4J = True Then
                    Rôle_joueur_2.optFantome.Enabled = True
                    Rôle_joueur_2.optChasseur.Enabled = True
                Else
                End If


                ' Like the hunter, the ghost goes into both its role list and the general player
                ' list.
                fantome1.Nom = "joueur1"

                PhSociety.ListeFantome.Add(fantome1)

                PhSociety.ListeJoueur.Add(fantome1)


            End If
            Rôle_joueur_2.Show()
            Me.Visible = False

        Else
            lbl_erreur.Text = "Veuillez sélectionner un rôle"
        End If


    End Sub

    Private Sub Rôle_joueur1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_erreur.Text = ""
        PhSociety.InitialisationTuile()
    End Sub
End Class
