' Runs the board screen where players take turns clicking one of 36 tile pictures to destroy it.
' Each click reads the tile's coordinates from the PictureBox Tag and its tile code from the image
' Tag, then passes the location to the shared game object behind Rôle_joueur1.PhSociety. A tile is
' left either showing a revealed ghost, when the destruction leaves Score unchanged, or showing
' the devastated artwork chosen by ImageDestruite. The click handler then moves the turn on,
' refreshes the labels and opens a victory form once a score or ghost-count threshold is reached.
' The Load handler must run first so the turn index starts on the first ghost player.
Imports Bibliotheque
Public Class PlateauTuilesDetruites
    ''' <summary>
    ''' Index into ListeJoueur of the player whose turn it is; it starts at the first ghost player
    ''' on Load and wraps to 0 after the last player.
    ''' </summary>
    Private joueur As Byte = 0
    ''' <summary>
    ''' Copy of PhSociety.Score taken just before a destruction, so the handler can tell afterwards
    ''' whether that destruction changed the score.
    ''' </summary>
    Private score As Byte = 0

    ''' <summary>
    ''' One handler serves all 36 tiles, and which tile was clicked comes only from sender. Hunter
    ''' clicks always destroy. Ghost clicks must first pass DestructionTuile_Fantome against that
    ''' ghost's own tile list. The turn advances only after a completed destruction or a skipped
    ''' turn, so an invalid ghost click keeps the same player.
    ''' </summary>
    Private Sub PictureBox_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseClick, PictureBox2.MouseClick, PictureBox3.MouseClick, PictureBox4.MouseClick, PictureBox5.MouseClick, PictureBox6.MouseClick, PictureBox7.MouseClick, PictureBox8.MouseClick, PictureBox9.MouseClick, PictureBox10.MouseClick, PictureBox11.MouseClick, PictureBox12.MouseClick, PictureBox13.MouseClick, PictureBox14.MouseClick, PictureBox15.MouseClick, PictureBox16.MouseClick, PictureBox17.MouseClick, PictureBox18.MouseClick, PictureBox19.MouseClick, PictureBox20.MouseClick, PictureBox21.MouseClick, PictureBox22.MouseClick, PictureBox23.MouseClick, PictureBox24.MouseClick, PictureBox25.MouseClick, PictureBox26.MouseClick, PictureBox27.MouseClick, PictureBox28.MouseClick, PictureBox29.MouseClick, PictureBox30.MouseClick, PictureBox31.MouseClick, PictureBox32.MouseClick, PictureBox33.MouseClick, PictureBox34.MouseClick, PictureBox35.MouseClick, PictureBox36.MouseClick
        Dim pic As PictureBox = DirectCast(sender, PictureBox)
        ' The PictureBox Tag holds the coordinates as digits: the first character is X and the
        ' rest is Y. For example, Tag "35" gives x = 3 and y = 5. X is therefore assumed to be a
        ' single digit.
        Dim x As Integer = Int(pic.Tag.ToString().Substring(0, 1))
        Dim y As Integer = Int(pic.Tag.ToString().Substring(1))

        ' Image Tag "0" marks a tile that is already destroyed or shows a revealed ghost, so such
        ' tiles and right clicks do nothing at all, not even a label refresh.
        If e.Button = MouseButtons.Left And pic.Image.Tag.ToString <> "0" Then


            ' The player set-up chosen on ChoixNbJ selects the branch. The two-player branch has
            ' one ghost list, ListeTuileFantome, while the other branches split ghosts between
            ' ListeTuileFantome1 and ListeTuileFantome2. The last branch also accepts a second
            ' hunter.
            If ChoixNbJ.Choix2J = True Then
                ' Players are matched by Nom, so two players with the same name would be treated
                ' as the same role.
                If Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom = Rôle_joueur1.PhSociety.ListeChasseur(0).Nom Then
                    ' The snapshot must be taken before DestructionTuile_Chasseur, because the
                    ' comparison after the call is the only signal used to decide between
                    ' revealing a ghost and showing a devastated tile.
                    score = Rôle_joueur1.PhSociety.Score
                    Rôle_joueur1.PhSociety.DestructionTuile_Chasseur(New Emplacement(New Coordonnee(x, y)))

                    ' An unchanged score is treated as finding a ghost. The first letter of the
                    ' tile code (B, R, V or G) picks which side ghost picture moves onto the tile.
                    ' That picture is then emptied, so each colour's picture can be placed only
                    ' once.
                    If score = Rôle_joueur1.PhSociety.Score Then
                        ' The moved picture keeps the Tag "0" it was given on Load, which blocks
                        ' further clicks on this tile.
                        Select Case pic.Image.Tag.ToString.Substring(0, 1)
                            Case "B" 'Bleu
                                pic.Image = picFantomeBleu.Image
                                picFantomeBleu.Image = Nothing
                            Case "R" 'Rouge
                                pic.Image = picFantomeRouge.Image
                                picFantomeRouge.Image = Nothing
                            Case "V" 'Vert
                                pic.Image = picFantomeVert.Image
                                picFantomeVert.Image = Nothing
                            Case "G" ' BLanc
                                pic.Image = picFantomeBlanc.Image
                                picFantomeBlanc.Image = Nothing
                        End Select
                    Else
                        ' A changed score means an ordinary destruction: the tile gets devastated
                        ' artwork for the same code, and its Tag becomes 0.
                        pic = ImageDestruite(pic)
                    End If

                    ' The turn advances by exactly one, so the equality check after all branches
                    ' is enough to wrap the index.
                    joueur += 1
                Else
                    ' The ghost player's move is first validated against the ghost tile list. Only
                    ' on success does the destruction itself go through the same
                    ' DestructionTuile_Chasseur call and score comparison used for hunters.
                    If (Rôle_joueur1.PhSociety.DestructionTuile_Fantome(New Emplacement(New Coordonnee(x, y)), Rôle_joueur1.PhSociety.ListeTuileFantome)) Then
                        score = Rôle_joueur1.PhSociety.Score

                        ' The snapshot taken on the line above must come before this call for the
                        ' unchanged-score test to work.
                        Rôle_joueur1.PhSociety.DestructionTuile_Chasseur(New Emplacement(New Coordonnee(x, y)))
                        If score = Rôle_joueur1.PhSociety.Score Then
                            Select Case pic.Image.Tag.ToString.Substring(0, 1)
                                Case "B" 'Bleu
                                    pic.Image = picFantomeBleu.Image
                                    picFantomeBleu.Image = Nothing
                                Case "R" 'Rouge
                                    pic.Image = picFantomeRouge.Image
                                    picFantomeRouge.Image = Nothing
                                Case "V" 'Vert
                                    pic.Image = picFantomeVert.Image
                                    picFantomeVert.Image = Nothing
                                Case "G" ' BLanc
                                    pic.Image = picFantomeBlanc.Image
                                    picFantomeBlanc.Image = Nothing
                            End Select
                        Else
                            pic = ImageDestruite(pic)
                        End If
                        joueur += 1
                    Else
                        ' A rejected ghost destruction leaves joueur unchanged, so the same player
                        ' clicks again.
                        MsgBox(Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom & " déstruction non valide")
                    End If
                End If
            ElseIf ChoixNbJ.Choix3J = True Then
                ' In this branch there is one hunter and two ghost players. A click from a player
                ' matching none of the three names changes nothing and does not advance the turn.
                If Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom = Rôle_joueur1.PhSociety.ListeChasseur(0).Nom Then
                    score = Rôle_joueur1.PhSociety.Score
                    Rôle_joueur1.PhSociety.DestructionTuile_Chasseur(New Emplacement(New Coordonnee(x, y)))

                    If score = Rôle_joueur1.PhSociety.Score Then
                        Select Case pic.Image.Tag.ToString.Substring(0, 1)
                            Case "B" 'Bleu
                                pic.Image = picFantomeBleu.Image
                                picFantomeBleu.Image = Nothing
                            Case "R" 'Rouge
                                pic.Image = picFantomeRouge.Image
                                picFantomeRouge.Image = Nothing
                            Case "V" 'Vert
                                pic.Image = picFantomeVert.Image
                                picFantomeVert.Image = Nothing
                            Case "G" ' BLanc
                                pic.Image = picFantomeBlanc.Image
                                picFantomeBlanc.Image = Nothing
                        End Select
                    Else
                        pic = ImageDestruite(pic)
                    End If

                    joueur += 1
                Else
                    ' The first ghost player is checked against ListeTuileFantome1, and the second
                    ' one further down against ListeTuileFantome2.
                    If Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom = Rôle_joueur1.PhSociety.ListeFantome(0).Nom Then
                        ' When every one of this ghost's tiles is off the board, the click is
                        ' spent only to pass the turn, and the clicked tile is not touched.
                        If JoueurOut(Rôle_joueur1.PhSociety.ListeTuileFantome1) Then
                            joueur += 1
                        Else
                            ' The tile list passed here must be this ghost player's own list,
                            ' because the validation is done per ghost.
                            If (Rôle_joueur1.PhSociety.DestructionTuile_Fantome(New Emplacement(New Coordonnee(x, y)), Rôle_joueur1.PhSociety.ListeTuileFantome1)) Then

                                score = Rôle_joueur1.PhSociety.Score
                                Rôle_joueur1.PhSociety.DestructionTuile_Chasseur(New Emplacement(New Coordonnee(x, y)))
                                If score = Rôle_joueur1.PhSociety.Score Then
                                    Select Case pic.Image.Tag.ToString.Substring(0, 1)
                                        Case "B" 'Bleu
                                            pic.Image = picFantomeBleu.Image
                                            picFantomeBleu.Image = Nothing
                                        Case "R" 'Rouge
                                            pic.Image = picFantomeRouge.Image
                                            picFantomeRouge.Image = Nothing
                                        Case "V" 'Vert
                                            pic.Image = picFantomeVert.Image
                                            picFantomeVert.Image = Nothing
                                        Case "G" ' BLanc
                                            pic.Image = picFantomeBlanc.Image
                                            picFantomeBlanc.Image = Nothing
                                    End Select
                                Else
                                    pic = ImageDestruite(pic)
                                End If
                                joueur += 1
                            Else
                                MsgBox(Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom & " déstruction non valide")
                            End If
                        End If
                    ElseIf Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom = Rôle_joueur1.PhSociety.ListeFantome(1).Nom Then
                        ' The same skip rule applies to the second ghost player, using its own
                        ' list.
                        If JoueurOut(Rôle_joueur1.PhSociety.ListeTuileFantome2) Then
                            joueur += 1
                        Else
                            If (Rôle_joueur1.PhSociety.DestructionTuile_Fantome(New Emplacement(New Coordonnee(x, y)), Rôle_joueur1.PhSociety.ListeTuileFantome2)) Then

                                score = Rôle_joueur1.PhSociety.Score
                                Rôle_joueur1.PhSociety.DestructionTuile_Chasseur(New Emplacement(New Coordonnee(x, y)))
                                If score = Rôle_joueur1.PhSociety.Score Then
                                    Select Case pic.Image.Tag.ToString.Substring(0, 1)
                                        Case "B" 'Bleu
                                            pic.Image = picFantomeBleu.Image
                                            picFantomeBleu.Image = Nothing
                                        Case "R" 'Rouge
                                            pic.Image = picFantomeRouge.Image
                                            picFantomeRouge.Image = Nothing
                                        Case "V" 'Vert
                                            pic.Image = picFantomeVert.Image
                                            picFantomeVert.Image = Nothing
                                        Case "G" ' BLanc
                                            pic.Image = picFantomeBlanc.Image
                                            picFantomeBlanc.Image = Nothing
                                    End Select
                                Else
                                    pic = ImageDestruite(pic)
                                End If
                                joueur += 1
                            Else
                                MsgBox(Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom & " déstruction non valide")
                            End If
                        End If
                    End If


                End If
            Else
                ' The last set-up allows two hunters, and a player matching either of them takes
                ' the hunter path with no validation.
                If Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom = Rôle_joueur1.PhSociety.ListeChasseur(0).Nom Or Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom = Rôle_joueur1.PhSociety.ListeChasseur(1).Nom Then
                    score = Rôle_joueur1.PhSociety.Score
                    Rôle_joueur1.PhSociety.DestructionTuile_Chasseur(New Emplacement(New Coordonnee(x, y)))

                    If score = Rôle_joueur1.PhSociety.Score Then
                        Select Case pic.Image.Tag.ToString.Substring(0, 1)
                            Case "B" 'Bleu
                                pic.Image = picFantomeBleu.Image
                                picFantomeBleu.Image = Nothing
                            Case "R" 'Rouge
                                pic.Image = picFantomeRouge.Image
                                picFantomeRouge.Image = Nothing
                            Case "V" 'Vert
                                pic.Image = picFantomeVert.Image
                                picFantomeVert.Image = Nothing
                            Case "G" ' BLanc
                                pic.Image = picFantomeBlanc.Image
                                picFantomeBlanc.Image = Nothing
                        End Select
                    Else
                        pic = ImageDestruite(pic)
                    End If


                    joueur += 1
                Else
                    ' The ghost players are handled here exactly as in the three-player branch.
                    If Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom = Rôle_joueur1.PhSociety.ListeFantome(0).Nom Then
                        ' An empty tile list also counts as out, because JoueurOut returns True
                        ' when the list is empty.
                        If JoueurOut(Rôle_joueur1.PhSociety.ListeTuileFantome1) Then
                            joueur += 1
                        Else
                            If (Rôle_joueur1.PhSociety.DestructionTuile_Fantome(New Emplacement(New Coordonnee(x, y)), Rôle_joueur1.PhSociety.ListeTuileFantome1)) Then

                                score = Rôle_joueur1.PhSociety.Score
                                Rôle_joueur1.PhSociety.DestructionTuile_Chasseur(New Emplacement(New Coordonnee(x, y)))
                                If score = Rôle_joueur1.PhSociety.Score Then
                                    Select Case pic.Image.Tag.ToString.Substring(0, 1)
                                        Case "B" 'Bleu
                                            pic.Image = picFantomeBleu.Image
                                            picFantomeBleu.Image = Nothing
                                        Case "R" 'Rouge
                                            pic.Image = picFantomeRouge.Image
                                            picFantomeRouge.Image = Nothing
                                        Case "V" 'Vert
                                            pic.Image = picFantomeVert.Image
                                            picFantomeVert.Image = Nothing
                                        Case "G" ' BLanc
                                            pic.Image = picFantomeBlanc.Image
                                            picFantomeBlanc.Image = Nothing
                                    End Select
                                Else
                                    pic = ImageDestruite(pic)
                                End If
                                joueur += 1
                            Else
                                MsgBox(Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom & " déstruction non valide")
                            End If
                        End If
                    ElseIf Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom = Rôle_joueur1.PhSociety.ListeFantome(1).Nom Then
                        ' The second ghost player is checked against ListeTuileFantome2, the same
                        ' way as in the three-player branch.
                        If JoueurOut(Rôle_joueur1.PhSociety.ListeTuileFantome2) Then
                            joueur += 1
                        Else
                            If (Rôle_joueur1.PhSociety.DestructionTuile_Fantome(New Emplacement(New Coordonnee(x, y)), Rôle_joueur1.PhSociety.ListeTuileFantome2)) Then

                                score = Rôle_joueur1.PhSociety.Score
                                Rôle_joueur1.PhSociety.DestructionTuile_Chasseur(New Emplacement(New Coordonnee(x, y)))
                                If score = Rôle_joueur1.PhSociety.Score Then
                                    Select Case pic.Image.Tag.ToString.Substring(0, 1)
                                        Case "B" 'Bleu
                                            pic.Image = picFantomeBleu.Image
                                            picFantomeBleu.Image = Nothing
                                        Case "R" 'Rouge
                                            pic.Image = picFantomeRouge.Image
                                            picFantomeRouge.Image = Nothing
                                        Case "V" 'Vert
                                            pic.Image = picFantomeVert.Image
                                            picFantomeVert.Image = Nothing
                                        Case "G" ' BLanc
                                            pic.Image = picFantomeBlanc.Image
                                            picFantomeBlanc.Image = Nothing
                                    End Select
                                Else
                                    pic = ImageDestruite(pic)
                                End If
                                joueur += 1
                            Else
                                MsgBox(Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom & " déstruction non valide")
                            End If
                        End If
                    End If
                End If
            End If
            ' Every path adds at most one per click, so reaching Count means the last player has
            ' just played, and play returns to index 0.
            If joueur = Rôle_joueur1.PhSociety.ListeJoueur.Count Then
                joueur = 0
            End If


            ' The labels are refreshed after the wrap, so lbl_joueur shows the player who clicks
            ' next.
            lbl_FantomeTrouvé.Text = Rôle_joueur1.PhSociety.FantomTrouvé
            lbl_joueur.Text = Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom
            ' The score label shows Score scaled by 1000. For example, a Score of 12 is shown as
            ' 12000.
            lbl_score.Text = Rôle_joueur1.PhSociety.Score * 1000

            ' The score test comes before the found-ghost test, so when both hold on the same
            ' click the ghost side wins. In two-player games the ghost target is 50, and in the
            ' other set-ups it is 45.
            If ChoixNbJ.Choix2J Then
                ' The form is only hidden rather than closed, which keeps it loaded while the
                ' victory form is shown.
                If Rôle_joueur1.PhSociety.Score >= 50 Then
                    Victoire_Fantome.Show()
                    Me.Visible = False
                ElseIf Rôle_joueur1.PhSociety.FantomTrouvé = 4 Then
                    Victoire_Chasseur.Show()
                    Me.Visible = False
                End If
            Else
                ' Reaching 45 or more wins for the ghosts in every set-up other than two players.
                ' Four found ghosts wins for the hunters.
                If Rôle_joueur1.PhSociety.Score >= 45 Then
                    Victoire_Fantome.Show()
                    Me.Visible = False
                ElseIf Rôle_joueur1.PhSociety.FantomTrouvé = 4 Then
                    Victoire_Chasseur.Show()
                    Me.Visible = False
                End If
            End If


        End If

    End Sub

    ''' <summary>
    ''' Runs once before any click, setting the starting turn and the label values that the click
    ''' handler later refreshes.
    ''' </summary>
    Private Sub PlateauTuilesDetruites_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The first turn goes to the player object that is ListeFantome(0), located in ListeJoueur
        ' by IndexOf, so the ghost side always opens the game.
        joueur = Rôle_joueur1.PhSociety.ListeJoueur.IndexOf(Rôle_joueur1.PhSociety.ListeFantome(0))

        lbl_joueur.Text = Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom
        lbl_score.Text = Rôle_joueur1.PhSociety.Score * 1000
        lbl_FantomeTrouvé.Text = Rôle_joueur1.PhSociety.FantomTrouvé
        ' A revealed ghost's picture moves onto its tile, so its Tag "0" makes later clicks there
        ' ignored, like on a destroyed tile.
        picFantomeBlanc.Image.Tag = 0
        picFantomeBleu.Image.Tag = 0
        picFantomeRouge.Image.Tag = 0
        picFantomeVert.Image.Tag = 0
    End Sub

    ''' <summary>
    ''' Maps a tile code to its devastated artwork. The colour letter (G, B, R, V) picks the colour,
    ''' and the number 1 to 6 picks the variant. The same PictureBox is returned so callers can
    ''' reassign it.
    ''' </summary>
    Private Function ImageDestruite(pic As PictureBox) As PictureBox
        ' The codes ending in 1, 11, 21 and 31 all share variant 1 of their colour. For example,
        ' "G21" becomes dévastée_blanc_1.
        If pic.Image.Tag = "G1" Or pic.Image.Tag = "G11" Or pic.Image.Tag = "G21" Or pic.Image.Tag = "G31" Then
            pic.Image = My.Resources.dévastée_blanc_1

        End If
        If pic.Image.Tag = "G2" Then
            pic.Image = My.Resources.dévastée_blanc_2

        End If

        If pic.Image.Tag = "G3" Then
            pic.Image = My.Resources.dévastée_blanc_3

        End If

        If pic.Image.Tag = "G4" Then
            pic.Image = My.Resources.dévastée_blanc_4

        End If

        If pic.Image.Tag = "G5" Then
            pic.Image = My.Resources.dévastée_blanc_5

        End If
        If pic.Image.Tag = "G6" Then
            pic.Image = My.Resources.dévastée_blanc_6

        End If

        ' The blue codes follow the same pattern as the white ones: B1, B11, B21 and B31 share
        ' variant 1.
        If pic.Image.Tag = "B1" Or pic.Image.Tag = "B11" Or pic.Image.Tag = "B21" Or pic.Image.Tag = "B31" Then
            pic.Image = My.Resources.dévastée_bleu_1

        End If
        If pic.Image.Tag = "B2" Then
            pic.Image = My.Resources.dévastée_bleu_2

        End If
        If pic.Image.Tag = "B3" Then
            pic.Image = My.Resources.dévastée_bleu_3

        End If
        If pic.Image.Tag = "B4" Then
            pic.Image = My.Resources.dévastée_bleu_4

        End If
        If pic.Image.Tag = "B5" Then
            pic.Image = My.Resources.dévastée_bleu_5

        End If
        If pic.Image.Tag = "B6" Then
            pic.Image = My.Resources.dévastée_bleu_6

        End If

        ' The red codes follow the same pattern: R1, R11, R21 and R31 share variant 1.
        If pic.Image.Tag = "R1" Or pic.Image.Tag = "R11" Or pic.Image.Tag = "R21" Or pic.Image.Tag = "R31" Then
            pic.Image = My.Resources.dévastée_rouge_1

        End If


        If pic.Image.Tag = "R2" Then
            pic.Image = My.Resources.dévastée_rouge_2

        End If
        If pic.Image.Tag = "R3" Then
            pic.Image = My.Resources.dévastée_rouge_3

        End If
        If pic.Image.Tag = "R4" Then
            pic.Image = My.Resources.dévastée_rouge_4

        End If
        If pic.Image.Tag = "R5" Then
            pic.Image = My.Resources.dévastée_rouge_5

        End If
        If pic.Image.Tag = "R6" Then
            pic.Image = My.Resources.dévastée_rouge_6

        End If


        ' The green codes follow the same pattern: V1, V11, V21 and V31 share variant 1.
        If pic.Image.Tag = "V1" Or pic.Image.Tag = "V11" Or pic.Image.Tag = "V21" Or pic.Image.Tag = "V31" Then
            pic.Image = My.Resources.dévastée_vert_1

        End If
        If pic.Image.Tag = "V2" Then
            pic.Image = My.Resources.dévastée_vert_2

        End If
        If pic.Image.Tag = "V3" Then
            pic.Image = My.Resources.dévastée_vert_3

        End If
        If pic.Image.Tag = "V4" Then
            pic.Image = My.Resources.dévastée_vert_4

        End If
        If pic.Image.Tag = "V5" Then
            pic.Image = My.Resources.dévastée_vert_5

        End If
        If pic.Image.Tag = "V6" Then
            pic.Image = My.Resources.dévastée_vert_6

        End If
        ' Whatever image now shows, its Tag is set to 0, which the click handler reads as "0" and
        ' ignores. A code that matched nothing above keeps its old image but still becomes
        ' unclickable.
        pic.Image.Tag = 0
        Return pic
    End Function

    ''' <summary>
    ''' Reports whether a ghost player has no tiles left in play. Tiles count as out once their X
    ''' coordinate is above 90, which lies beyond any single-digit board X read from a PictureBox
    ''' Tag.
    ''' </summary>
    Public Function JoueurOut(list As List(Of Tuile_fantome)) As Boolean
        Dim nbJoueurOut As Byte = 0
        For Each tuile As Tuile_fantome In list
            ' For example, with three tiles at X 95, 95 and 3, only two are counted, so the
            ' function returns False.
            If tuile.Position.Coord.X > 90 Then
                nbJoueurOut += 1
            End If
        Next

        ' When the list is empty, the count of 0 equals list.Count, so the player is reported as
        ' out.
        If nbJoueurOut = list.Count Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
