''' <summary>
''' Lets players assign four colours to four slot boxes by drag and drop, then stores the chosen
''' colour names on the role objects held by the Rôle_joueur1 form. Load labels each slot with its
''' owning player, based on the ChoixNbJ flags and on which role forms have optChasseur checked.
''' MouseMove starts a drag carrying a box's BackColor, DragEnter accepts it only over a box showing
''' Control.DefaultBackColor, and DragDrop sends any colour it replaces back to its palette box.
''' cmd_Valider_Click requires all four slots to be filled, converts each one with CouleurJoueur and
''' writes the names using the same flags before opening the next form.
''' </summary>
Public Class ChoixCouleur


    Private Sub ChoixCouleur_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With the two-player flag set, slot 1 is labelled for "Joueur 1" and slots 3 and 4 for
        ' "Joueur 2", so one player owns two slots.
        If ChoixNbJ.Choix2J = True Then
            Lbl_Joueur2.Text = "Joueur 1"
            Lbl_Joueur3.Text = "Joueur 2"
            Lbl_Joueur4.Text = "Joueur 2"
        ElseIf ChoixNbJ.Choix3J Then
            ' The role forms are checked in order, so the first one with optChasseur checked
            ' decides which labels repeat a player; if neither is checked, the Else branch
            ' applies.
            If Rôle_joueur1.optChasseur.Checked = True Then
                Lbl_Joueur2.Text = "Joueur 1"
                Lbl_Joueur3.Text = "Joueur 2"
                Lbl_Joueur4.Text = "Joueur 3"
            ElseIf Rôle_joueur_2.optChasseur.Checked = True Then
                Lbl_Joueur2.Text = "Joueur 2"
                Lbl_Joueur3.Text = "Joueur 2"
                Lbl_Joueur4.Text = "Joueur 3"
            Else
                Lbl_Joueur2.Text = "Joueur 2"
                Lbl_Joueur3.Text = "Joueur 3"
                Lbl_Joueur4.Text = "Joueur 3"
            End If
        End If
        'Autorisation du glisser-déposer
        Pic_Case1.AllowDrop = True
        Pic_Case2.AllowDrop = True
        Pic_Case3.AllowDrop = True
        Pic_Case4.AllowDrop = True
        ' Clears any error text left by an earlier failed validation.
        Lbl_erreur.Text = ""
    End Sub

    'Gestion de la prise
    Private Sub PictureBox_Mousemove(sender As Object, e As MouseEventArgs) Handles Pic_Case1.MouseMove, Pic_Case2.MouseMove, Pic_Case3.MouseMove, Pic_Case4.MouseMove, Pic_CouleurV.MouseMove, Pic_CouleurB.MouseMove, Pic_CouleurR.MouseMove, Pic_CouleurG.MouseMove
        'On rédéfini le type d'objet
        Dim MyObject As PictureBox = CType(sender, PictureBox)
        'On prend en compte le déclenchement de l'action glisser-déposer
        If e.Button = MouseButtons.Left Then
            'On lance l'opération et on retourn sur PictureBox_DragDrop
            If MyObject.DoDragDrop(MyObject.BackColor, DragDropEffects.Move) Then
                'On change le couleur de l'objet qui a été pris
                MyObject.BackColor = Nothing
            End If
        End If
    End Sub

    'Gestion du placement
    Private Sub PictureBox_DragEnter(sender As Object, e As DragEventArgs) Handles Pic_Case1.DragEnter, Pic_Case2.DragEnter, Pic_Case3.DragEnter, Pic_Case4.DragEnter, Pic_CouleurV.DragEnter, Pic_CouleurB.DragEnter, Pic_CouleurR.DragEnter, Pic_CouleurG.DragEnter
        'On rédéfini le type d'objet
        Dim MyObject As PictureBox = CType(sender, PictureBox)
        'lorsqu'on lâche le bouton de la souris, si la souris n'est pas par dessus une case déjà remplie
        If e.Data.GetDataPresent("System.Drawing.Color") And MyObject.BackColor = Control.DefaultBackColor = True Then
            'on considère qu'il y a un déplacement
            e.Effect = DragDropEffects.Move
        Else
            'sinon on ne place rien
            e.Effect = DragDropEffects.None
        End If
    End Sub

    'Gestion du retour de base
    Private Sub PictureBox_DragDrop(sender As Object, e As DragEventArgs) Handles Pic_Case1.DragDrop, Pic_Case2.DragDrop, Pic_Case3.DragDrop, Pic_Case4.DragDrop
        'On rédéfini le type d'objet
        Dim MyObject As PictureBox = CType(sender, PictureBox)
        'Si on change la couleur d'une case
        If MyObject.BackColor <> Me.BackColor Then
            'On redonne sa couleur à la case spécifique
            Select Case MyObject.BackColor
                ' If the target already shows one of the four palette colours, that colour goes
                ' back to its matching palette box so it can be picked again. A colour that
                ' matches no Case is simply overwritten. Once this handler ends, DoDragDrop in
                ' MouseMove returns Move, which is nonzero and so True, and the source box is then
                ' set to Nothing, the empty Color.
                Case Color.DarkGray
                    Pic_CouleurG.BackColor = MyObject.BackColor
                Case Color.Firebrick
                    Pic_CouleurR.BackColor = MyObject.BackColor
                Case Color.CornflowerBlue
                    Pic_CouleurB.BackColor = MyObject.BackColor
                Case Color.SeaGreen
                    Pic_CouleurV.BackColor = MyObject.BackColor
            End Select
        End If
        'Dans tous les cas , on rend la couleur de la case qui a reçu l'objet
        MyObject.BackColor = e.Data.GetData("System.Drawing.Color")
    End Sub

    Private Sub cmd_Valider_Click(sender As Object, e As EventArgs) Handles cmd_Valider.Click
        ' Every slot must differ from the default control colour. Otherwise nothing is stored and
        ' only the error label changes.
        If Pic_Case1.BackColor <> Control.DefaultBackColor And Pic_Case2.BackColor <> Control.DefaultBackColor And Pic_Case3.BackColor <> Control.DefaultBackColor And Pic_Case4.BackColor <> Control.DefaultBackColor Then
            If ChoixNbJ.Choix2J = True Then
                If Rôle_joueur1.optChasseur.Checked = True Then
                    ' In the two-player case, slots 1 and 2 fill both colours of whichever object
                    ' belongs to Rôle_joueur1's role, and slots 3 and 4 fill the other object's
                    ' two colours.
                    Rôle_joueur1.chasseur1.Couleur = CouleurJoueur(Pic_Case1)
                    Rôle_joueur1.chasseur1.Couleur2 = CouleurJoueur(Pic_Case2)
                    Rôle_joueur1.fantome1.Couleur = CouleurJoueur(Pic_Case3)
                    Rôle_joueur1.fantome1.Couleur2 = CouleurJoueur(Pic_Case4)
                Else
                    Rôle_joueur1.fantome1.Couleur = CouleurJoueur(Pic_Case1)
                    Rôle_joueur1.fantome1.Couleur2 = CouleurJoueur(Pic_Case2)
                    Rôle_joueur1.chasseur1.Couleur = CouleurJoueur(Pic_Case3)
                    Rôle_joueur1.chasseur1.Couleur2 = CouleurJoueur(Pic_Case4)
                End If
            ElseIf ChoixNbJ.Choix3J = True Then
                ' In the three-player case, the hunter owns two slots, which go into
                ' chasseur1.Couleur and Couleur2. The two remaining slots go, in slot order, to
                ' fantome1 then fantome2, matching the labels set in Load.
                If Rôle_joueur1.optChasseur.Checked = True Then
                    Rôle_joueur1.chasseur1.Couleur = CouleurJoueur(Pic_Case1)
                    Rôle_joueur1.chasseur1.Couleur2 = CouleurJoueur(Pic_Case2)
                    Rôle_joueur1.fantome1.Couleur = CouleurJoueur(Pic_Case3)
                    Rôle_joueur1.fantome2.Couleur = CouleurJoueur(Pic_Case4)
                ElseIf Rôle_joueur_2.optChasseur.Checked = True Then
                    ' With Rôle_joueur_2 as hunter, its two middle slots are stored in chasseur1,
                    ' and the outer slots go to fantome1 and fantome2.
                    Rôle_joueur1.fantome1.Couleur = CouleurJoueur(Pic_Case1)
                    Rôle_joueur1.chasseur1.Couleur = CouleurJoueur(Pic_Case2)
                    Rôle_joueur1.chasseur1.Couleur2 = CouleurJoueur(Pic_Case3)
                    Rôle_joueur1.fantome2.Couleur = CouleurJoueur(Pic_Case4)
                Else
                    Rôle_joueur1.fantome1.Couleur = CouleurJoueur(Pic_Case1)
                    Rôle_joueur1.fantome2.Couleur = CouleurJoueur(Pic_Case2)
                    Rôle_joueur1.chasseur1.Couleur = CouleurJoueur(Pic_Case3)
                    Rôle_joueur1.chasseur1.Couleur2 = CouleurJoueur(Pic_Case4)
                End If
            Else
                ' When neither player-count flag is set, each slot belongs to one player in order.
                ' Hunters take chasseur1 then chasseur2, and the others take fantome1 then
                ' fantome2. For example, if players 1 and 3 are hunters: slot1→chasseur1,
                ' slot2→fantome1, slot3→chasseur2, slot4→fantome2.
                If Rôle_joueur1.optChasseur.Checked = True Then
                    Rôle_joueur1.chasseur1.Couleur = CouleurJoueur(Pic_Case1)
                    If Rôle_joueur_2.optChasseur.Checked = True Then
                        Rôle_joueur1.chasseur2.Couleur = CouleurJoueur(Pic_Case2)
                        Rôle_joueur1.fantome1.Couleur = CouleurJoueur(Pic_Case3)
                        Rôle_joueur1.fantome2.Couleur = CouleurJoueur(Pic_Case4)
                    ElseIf Rôle_joueur_3.optChasseur.Checked = True Then
                        Rôle_joueur1.fantome1.Couleur = CouleurJoueur(Pic_Case2)
                        Rôle_joueur1.chasseur2.Couleur = CouleurJoueur(Pic_Case3)
                        Rôle_joueur1.fantome2.Couleur = CouleurJoueur(Pic_Case4)
                    Else
                        Rôle_joueur1.fantome1.Couleur = CouleurJoueur(Pic_Case2)
                        Rôle_joueur1.fantome2.Couleur = CouleurJoueur(Pic_Case3)
                        Rôle_joueur1.chasseur2.Couleur = CouleurJoueur(Pic_Case4)
                    End If
                ElseIf Rôle_joueur_2.optChasseur.Checked = True Then
                    Rôle_joueur1.fantome1.Couleur = CouleurJoueur(Pic_Case1)
                    Rôle_joueur1.chasseur1.Couleur = CouleurJoueur(Pic_Case2)
                    If Rôle_joueur_3.optChasseur.Checked = True Then
                        Rôle_joueur1.chasseur2.Couleur = CouleurJoueur(Pic_Case3)
                        Rôle_joueur1.fantome2.Couleur = CouleurJoueur(Pic_Case4)
                    Else
                        Rôle_joueur1.fantome2.Couleur = CouleurJoueur(Pic_Case3)
                        Rôle_joueur1.chasseur2.Couleur = CouleurJoueur(Pic_Case4)
                    End If
                Else
                    ' When neither Rôle_joueur1 nor Rôle_joueur_2 has optChasseur checked, the
                    ' last two slots are treated as the hunters without checking any further form.
                    Rôle_joueur1.fantome1.Couleur = CouleurJoueur(Pic_Case1)
                    Rôle_joueur1.fantome2.Couleur = CouleurJoueur(Pic_Case2)
                    Rôle_joueur1.chasseur1.Couleur = CouleurJoueur(Pic_Case3)
                    Rôle_joueur1.chasseur2.Couleur = CouleurJoueur(Pic_Case4)
                End If

            End If
            ' The two-player game goes straight to PlateauPlacementTuile; the other counts go on
            ' to ChoixCouleurFantome. In both cases this form closes after the next one is shown.
            If ChoixNbJ.Choix2J = True Then
                PlateauPlacementTuile.Show()
                Me.Close()
            Else
                ChoixCouleurFantome.Show()
                Me.Close()
            End If
        Else
            ' Shown when at least one slot still has the default colour; the user can keep
            ' dragging and then validate again.
            Lbl_erreur.Text = "Veuillez sélectionner les couleurs"
        End If
    End Sub
    'Cette fonction nous permet d'obtenir toutes les couleurs des 2,3 ou 4 joueurs et d'ensuite les automatiser pour les racourcis a donner aux codes 2,3 et 4 joueurs
    Public Function CouleurJoueur(couleur As PictureBox) As String
        ' Turns a palette colour into the uppercase name stored in the Couleur fields; for
        ' example, a box painted Color.Firebrick gives "ROUGE". Matching uses Color equality, so
        ' the box must hold the same named colour as the palette boxes.
        Select Case couleur.BackColor
            Case Color.DarkGray
                Return "GRIS"
            Case Color.Firebrick
                Return "ROUGE"
            Case Color.CornflowerBlue
                Return "BLEU"
            Case Color.SeaGreen
                Return "VERT"
            ' Any other colour, including the default slot colour, yields an empty string. The
            ' validation check in cmd_Valider_Click normally prevents this case from being stored.
            Case Else
                Return ""
        End Select
    End Function
End Class
