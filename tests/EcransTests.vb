Imports Bibliotheque
Imports IHM_Phantom_Society
Imports Programme = IHM_Phantom_Society.My.MyProject

''' <summary>
''' Chaque travail du programme, par ses vrais écrans et sa vraie bibliothèque.
''' </summary>
Public Class EcransTests

    <Fact>
    Public Sub Demarrage_OuvreLeMenuEtSaMusique()
        ' Lancer starts the real application loop and runs this action on the first timer tick;
        ' the action leaves the menu open, so the next tick closes Main and Lancer returns False.
        Dim termine As Boolean = Lancer(Sub()
                                            Dim menu As Main = Programme.Forms.Main
                                            Assert.Equal("Bienvenue sur The Phantom Society", menu.lblBienvenue.Text)
                                            ' The resource is read as a stream, and its first four
                                            ' bytes are checked against the RIFF header that opens
                                            ' a WAV file.
                                            Dim musique As IO.Stream = IHM_Phantom_Society.My.Resources.MusiquePhantom
                                            ' Dim entete(3) gives indices 0 to 3, exactly the four
                                            ' bytes read below.
                                            Dim entete(3) As Byte
                                            musique.Read(entete, 0, 4)
                                            Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(entete))
                                            ' Stopping the music leaves the program running, which
                                            ' the False result below confirms.
                                            menu.cmdStop.PerformClick()
                                        End Sub)
        Assert.False(termine)
    End Sub

    <Fact>
    Public Sub Quitter_TermineLeProgramme()
        ' The result is True only if clicking Quitter ends Run before Lancer's second tick would
        ' close the menu itself.
        Assert.True(Lancer(Sub() Programme.Forms.Main.cmdQuitter.PerformClick()))
    End Sub

    <Fact>
    Public Sub Regles_SuivantPrecedentMenu()
        ' Executer without Lancer: the screens are shown and clicked with no application loop
        ' running, which is enough for visibility checks.
        Executer(Sub()
                     Dim f = Programme.Forms
                     f.Main.Show()
                     f.Main.Btn_regle.PerformClick()
                     Assert.True(f.Regles.Visible)
                     Assert.False(f.Main.Visible)
                     f.Regles.cmdSuivant.PerformClick()
                     Assert.True(f.Regles2.Visible)
                     f.Regles2.cmdSuivant.PerformClick()
                     Assert.True(f.Regles3.Visible)
                     f.Regles3.cmdPreced.PerformClick()
                     Assert.True(f.Regles2.Visible)
                     f.Regles2.cmdPrecedent.PerformClick()
                     Assert.True(f.Regles.Visible)
                     f.Regles.cmdMenu.PerformClick()
                     Assert.True(f.Main.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Credits_DefilentPuisMenuPuisQuitter()
        Assert.True(Lancer(Sub()
                               Dim f = Programme.Forms
                               f.Main.btn_credits.PerformClick()
                               Assert.True(f.Credits.Visible)
                               Dim avant As Integer = f.Credits.LblPapy.Top
                               ' Declencher calls OnTick directly, so one scroll step happens
                               ' without waiting for Timer1; that step moves LblPapy up 5 pixels.
                               Declencher(f.Credits.Timer1, "Tick", EventArgs.Empty)
                               Assert.Equal(avant - 5, f.Credits.LblPapy.Top)
                               f.Credits.Btn_menu.PerformClick()
                               Assert.True(f.Main.Visible)
                               ' The credits are reopened so BtnQuitter can be checked: Lancer's
                               ' True result means it ended the program.
                               f.Main.btn_credits.PerformClick()
                               f.Credits.BtnQuitter.PerformClick()
                           End Sub))
    End Sub

    <Fact>
    Public Sub NouvellePartie_TroisJoueurs_LeChasseurJoueDeuxFois()
        Executer(Sub()
                     Dim f = Programme.Forms
                     f.Main.Show()
                     f.Main.cmdJouer.PerformClick()
                     ' cmdRetour goes back to the menu first, so ChoisirRoles below starts from a
                     ' menu that was already left once.
                     f.ChoixNbJ.cmdRetour.PerformClick()
                     Assert.True(f.Main.Visible)
                     ' With three players, a ghost as player 1 reopens both roles for player 2,
                     ' and player 2 taking the hunter then locks out player 3's hunter option.
                     ChoisirRoles("FCF")
                     Assert.False(f.Rôle_joueur_3.optChasseur.Enabled)
                     Assert.True(f.ChoixCouleur.Visible)
                     ' With three players the one hunter, joueur2, is listed twice in ListeJoueur,
                     ' at positions 1 and 3.
                     Assert.Equal({"joueur1", "joueur2", "joueur3", "joueur2"}, Jeu.ListeJoueur.Select(Function(j) j.Nom))
                     Assert.Equal({"joueur2"}, Jeu.ListeChasseur.Select(Function(j) j.Nom))
                     Assert.Equal({"joueur1", "joueur3"}, Jeu.ListeFantome.Select(Function(j) j.Nom))
                 End Sub)
    End Sub

    <Fact>
    Public Sub RoleNonChoisi_Erreur()
        Executer(Sub()
                     ' Only player 1 chooses, as hunter, in a two-player game; player 2 then
                     ' validates with neither option checked.
                     ChoisirRoles("C", 2)
                     Dim ecran = Programme.Forms.Rôle_joueur_2
                     ecran.cmdValider.PerformClick()
                     Assert.Equal("Veuillez sélectionner un rôle", ecran.lbl_erreur.Text)
                     Assert.True(ecran.Visible)
                     Assert.Equal(1, Jeu.ListeJoueur.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub QuatreJoueurs_RolesPartages_LeTroisiemePrendLAutreEquipe()
        ' Each case gives the roles, then the hunters' names, then the ghosts' names; in both
        ' cases the third player takes the side the first two did not.
        Dim lesCas As String()() = {New String() {"CCFF", "joueur1 joueur2", "joueur3 joueur4"}, New String() {"FFCC", "joueur3 joueur4", "joueur1 joueur2"}}
        For Each cas As String() In lesCas
            Executer(Sub()
                         ChoisirRoles(cas(0))
                         Assert.Equal({"joueur1", "joueur2", "joueur3", "joueur4"}, Jeu.ListeJoueur.Select(Function(j) j.Nom))
                         Assert.Equal(cas(1), String.Join(" ", Jeu.ListeChasseur.Select(Function(j) j.Nom)))
                         Assert.Equal(cas(2), String.Join(" ", Jeu.ListeFantome.Select(Function(j) j.Nom)))
                         ' Colours go to players in ListeJoueur order: SeaGreen, Firebrick,
                         ' CornflowerBlue and DarkGray become VERT, ROUGE, BLEU and GRIS.
                         ChoisirCouleurs(Programme.Forms.ChoixCouleur, Color.SeaGreen, Color.Firebrick, Color.CornflowerBlue, Color.DarkGray)
                         Assert.Equal({"VERT", "ROUGE", "BLEU", "GRIS"}, Jeu.ListeJoueur.Select(Function(j) j.Couleur))
                         Assert.True(Programme.Forms.ChoixCouleurFantome.Visible)
                     End Sub)
        Next
    End Sub

    <Fact>
    Public Sub MenuDUnEcranDeRole_LaPartieSuivanteRepartDeZero()
        Executer(Sub()
                     ChoisirRoles("C", 4)
                     Programme.Forms.Rôle_joueur_2.cmdMenu.PerformClick()
                     Assert.True(Programme.Forms.Main.Visible)
                     ' Nothing of the abandoned four-player game remains: there are two players
                     ' only, and ChoixNbJ holds just the new two-player choice.
                     ChoisirRoles("CF")
                     Assert.Equal({"joueur1", "joueur2"}, Jeu.ListeJoueur.Select(Function(j) j.Nom))
                     Dim choix = Programme.Forms.ChoixNbJ
                     Assert.Equal({True, False, False}, {choix.Choix2J, choix.Choix3J, choix.Choix4J})
                 End Sub)
    End Sub

    <Fact>
    Public Sub CouleursJoueurs_DeuxJoueurs()
        Executer(Sub()
                     ChoisirRoles("FC")
                     ' With two players each player takes two colours: the first two drops go to
                     ' joueur1, the ghost, and the next two to joueur2.
                     ChoisirCouleurs(Programme.Forms.ChoixCouleur, Color.SeaGreen, Color.Firebrick, Color.CornflowerBlue, Color.DarkGray)
                     Assert.Equal({"VERT", "ROUGE"}, {Jeu.ListeFantome(0).Couleur, Jeu.ListeFantome(0).Couleur2})
                     Assert.Equal({"BLEU", "GRIS"}, {Jeu.ListeChasseur(0).Couleur, Jeu.ListeChasseur(0).Couleur2})
                     Assert.True(Programme.Forms.PlateauPlacementTuile.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub CouleursFantomes_TroisJoueurs()
        Executer(Sub()
                     ChoisirRoles("CFF")
                     ChoisirCouleurs(Programme.Forms.ChoixCouleur, Color.SeaGreen, Color.Firebrick, Color.CornflowerBlue, Color.DarkGray)
                     Dim ecran = Programme.Forms.ChoixCouleurFantome
                     Assert.Equal({"joueur2", "joueur3"}, {ecran.lbl_f1.Text, ecran.lbl_f3.Text})
                     ' On this screen the first two drops go to the first ghost player, joueur2,
                     ' so DarkGray and SeaGreen give GRIS and VERT and fill ListeTuileFantome1
                     ' with G and V; the last two drops fill ListeTuileFantome2.
                     ChoisirCouleurs(ecran, Color.DarkGray, Color.SeaGreen, Color.Firebrick, Color.CornflowerBlue)
                     Assert.Equal({"GRIS", "VERT"}, {Jeu.ListeFantome(0).CouleurFantome, Jeu.ListeFantome(0).CouleurFantome2})
                     Assert.Equal({"G", "V"}, Jeu.ListeTuileFantome1.Select(Function(t) t.Name))
                     Assert.Equal({"R", "B"}, Jeu.ListeTuileFantome2.Select(Function(t) t.Name))
                     Assert.True(Programme.Forms.PlateauPlacementTuile.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub CouleurManquante_Erreur()
        Executer(Sub()
                     ChoisirRoles("CFF")
                     ' Only three of the four cases are filled, so validation is refused.
                     ChoisirCouleurs(Programme.Forms.ChoixCouleur, Color.SeaGreen, Color.Firebrick, Color.CornflowerBlue)
                     Assert.Equal("Veuillez sélectionner les couleurs", Programme.Forms.ChoixCouleur.Lbl_erreur.Text)
                     ' Filling the fourth case and validating again moves the game on to the
                     ' ghost-colour screen, whose own refused validation then records nothing.
                     Deposer(Programme.Forms.ChoixCouleur.Pic_Case4, New DataObject("System.Drawing.Color", Color.DarkGray))
                     Programme.Forms.ChoixCouleur.cmd_Valider.PerformClick()
                     ChoisirCouleurs(Programme.Forms.ChoixCouleurFantome, Color.SeaGreen)
                     Assert.Equal("Veuillez sélectionner les couleurs", Programme.Forms.ChoixCouleurFantome.Lbl_erreur.Text)
                     Assert.Empty(Jeu.ListeTuileFantome1)
                 End Sub)
    End Sub

    <Fact>
    Public Sub PlacementTuiles_ChacunSaCouleurPuisValider()
        Executer(Sub()
                     JusquAuxTuiles("CF")
                     Dim plateau = Programme.Forms.PlateauPlacementTuile
                     Assert.Equal("joueur1", plateau.lbl_joueur.Text)
                     ' Here joueur1 is the hunter with green and red; PlacerTuiles takes its
                     ' lowest-numbered green or red piece, V6, and drops it on the first free
                     ' square in Tag order, (0,0).
                     PlacerTuiles(1)
                     Dim v6 As Tuile_piece = Jeu.ListeTuile.Find(Function(t) t.Name = "V6")
                     Assert.Equal({0, 0}, {v6.Position.Coord.X, v6.Position.Coord.Y})
                     Assert.Equal("joueur2", plateau.lbl_joueur.Text)
                     Declencher(plateau.PictureBox38, "MouseDown", Gauche)
                     Assert.Equal(DragDropEffects.None, Deposer(plateau.PictureBox2, New DataObject(DataFormats.Bitmap, plateau.PictureBox38.Image)))
                     ' Together, 1 + 35 placements cover all 36 pieces, which the validation below
                     ' requires.
                     PlacerTuiles(35)
                     plateau.cmdValider.PerformClick()
                     Assert.True(Programme.Forms.PlateauPlacerFantome.Visible)
                     Assert.False(plateau.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ValiderAvantToutesLesTuiles_Erreur()
        Executer(Sub()
                     JusquAuxTuiles("CF")
                     PlacerTuiles(35)
                     Dim plateau = Programme.Forms.PlateauPlacementTuile
                     Assert.Equal("Veuillez placer toutes les tuiles", Message(AddressOf plateau.cmdValider.PerformClick))
                     Assert.True(plateau.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub PlacementFantomes_SurUnePieceDeLeurCouleur()
        Executer(Sub()
                     JusquAuxFantomes("CF")
                     Dim plateau = Programme.Forms.PlateauPlacerFantome
                     ' Un texte glissé d'ailleurs avant tout fantôme pressé n'est pas pris.
                     Assert.Equal(DragDropEffects.None, Deposer(plateau.PictureBox2, New DataObject(DataFormats.Text, "V")))
                     Declencher(plateau.picFantomeVert, "MouseDown", Gauche)
                     ' Even after pressing the green ghost first, PictureBox2 does not accept the
                     ' drop.
                     Assert.Equal(DragDropEffects.None, Deposer(plateau.PictureBox2, New DataObject(DataFormats.Bitmap, plateau.picFantomeVert.Image)))
                     Assert.Equal("Veuillez placer tous les fantomes", Message(AddressOf plateau.cmdValider.PerformClick))
                     PlacerFantomes()
                     ' Each ghost is written as name, row, column, in ListeTuileFantome's G, B, R,
                     ' V order.
                     Dim positions = Jeu.ListeTuileFantome.Select(Function(t) t.Name & t.Position.Coord.X & t.Position.Coord.Y)
                     ' Each ghost ends on the first droppable square in Tag order whose piece has
                     ' its colour, as PlacerFantomes chooses.
                     Assert.Equal({"G31", "B01", "R30", "V00"}, positions)
                     Assert.True(Programme.Forms.PlateauTuilesDetruites.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub PlacementFantomes_QuatreJoueurs_ChacunSesFantomesATourDeRole()
        Executer(Sub()
                     JusquAuxFantomes("CFCF")
                     Dim plateau = Programme.Forms.PlateauPlacerFantome
                     Assert.Equal("joueur2", plateau.lbl_joueur.Text)
                     Assert.Equal(DragDropEffects.None, Deposer(plateau.PictureBox8, New DataObject(DataFormats.Text, "B")))
                     Declencher(plateau.picFantomeBleu, "MouseDown", Gauche)
                     ' Blue went to joueur4 on the ghost-colour screen, since joueur2 got green
                     ' and red, while joueur2 is the player on turn here.
                     Assert.Equal(DragDropEffects.None, Deposer(plateau.PictureBox8, New DataObject(DataFormats.Bitmap, plateau.picFantomeBleu.Image)))
                     PlacerFantomes()
                     Assert.True(Programme.Forms.PlateauTuilesDetruites.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Destruction_LeFantomeDetruitPresDeSonFantomeLeChasseurRevele()
        Executer(Sub()
                     PartieADeux()
                     Dim plateau = Programme.Forms.PlateauTuilesDetruites
                     Assert.Equal("joueur2", plateau.lbl_joueur.Text)
                     ' (1,0) is directly below V at (0,0) with nothing between, so the ghost
                     ' player may destroy it; the piece's 3 goes into Score, which is shown as
                     ' 3000, and the case's tag becomes 0.
                     Cliquer(1, 0)
                     Assert.Equal(3, Jeu.Score)
                     Assert.Equal("3000", plateau.lbl_score.Text)
                     Assert.Equal("0", CaseDetruite(1, 0).Image.Tag.ToString())
                     Assert.Equal("joueur1", plateau.lbl_joueur.Text)
                     ' B hides at (0,1): the hunter finds it, Score keeps its 3, and the blue
                     ' ghost's picture is cleared.
                     Cliquer(0, 1)
                     Assert.Equal(1, Jeu.FantomTrouvé)
                     Assert.Equal("1", plateau.lbl_FantomeTrouvé.Text)
                     Assert.Null(plateau.picFantomeBleu.Image)
                     Assert.Equal(3, Jeu.Score)
                     Cliquer(0, 1)
                     Assert.Equal("joueur2", plateau.lbl_joueur.Text)
                     ' (2,0) is legal for the ghost player because the only square between it and
                     ' V at (0,0) is (1,0), destroyed above.
                     Cliquer(2, 0)
                     Cliquer(0, 2)
                     ' The last two destructions add 1 and 5 to the 3 from (1,0).
                     Assert.Equal(3 + 1 + 5, Jeu.Score)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DestructionNonValide_LeMemeJoueurRejoue()
        Executer(Sub()
                     PartieADeux()
                     Dim plateau = Programme.Forms.PlateauTuilesDetruites
                     ' (5,5) shares a diagonal only with V at (0,0), and pieces stand on (1,1) to
                     ' (4,4) between them; it is in line with none of (0,1), (3,0) or (3,1). The
                     ' refused click keeps joueur2 on turn and leaves the piece in place.
                     Assert.Equal("joueur2 déstruction non valide", Message(Sub() Cliquer(5, 5)))
                     Assert.Equal("joueur2", plateau.lbl_joueur.Text)
                     Assert.Equal(0, Jeu.Score)
                     Assert.NotEqual("0", CaseDetruite(5, 5).Image.Tag.ToString())
                 End Sub)
    End Sub

    ''' <summary>
    ''' Joue jusqu'à l'écran de victoire : le fantôme détruit la première pièce permise sans
    ''' fantôme, le chasseur la première pièce sans fantôme, ou un fantôme si revele.
    ''' </summary>
    Private Sub JouerJusquALaFin(revele As Boolean)
        Dim plateau = Programme.Forms.PlateauTuilesDetruites
        ' Each pass makes one click for the player named on the label, until this board is hidden.
        While plateau.Visible
            Dim joueur As Joueur = Jeu.ListeJoueur.Find(Function(j) j.Nom = plateau.lbl_joueur.Text)
            Dim fantomes As List(Of Tuile_fantome) = Jeu.ListeTuileFantome
            ' With 3 or 4 players each ghost player moves only its own pair: the first player in
            ' ListeFantome owns ListeTuileFantome1, and the other owns ListeTuileFantome2.
            If Not Programme.Forms.ChoixNbJ.Choix2J Then fantomes = If(joueur Is Jeu.ListeFantome(0), Jeu.ListeTuileFantome1, Jeu.ListeTuileFantome2)
            Dim cache = Function(c As Coordonnee) Jeu.ListeTuileFantome.Exists(Function(t) t.Position.Coord.X = c.X And t.Position.Coord.Y = c.Y)
            ' If all of this player's ghosts have been found (X moved to 99), the click only
            ' passes the turn, as the (5,5) click in the four-player test shows, so any ghost-free
            ' piece will do.
            Dim sorti As Boolean = fantomes.All(Function(t) t.Position.Coord.X > 90)
            ' Only pieces with X < 6 are still on the board. A hunter takes a square hiding a
            ' ghost when revele is True, else a square without one; a ghost player takes a
            ' ghost-free square its own ghosts can reach, checked by DestructionTuile_Fantome,
            ' which changes nothing.
            Dim cible As Coordonnee = Jeu.ListeTuile.Select(Function(t) t.Position.Coord).Where(Function(c) c.X < 6).First(
                Function(c) If(TypeOf joueur Is Chasseur, cache(c) = revele, Not cache(c) And (sorti OrElse Jeu.DestructionTuile_Fantome(New Emplacement(c), fantomes))))
            Cliquer(cible.X, cible.Y)
        End While
    End Sub

    <Fact>
    Public Sub Victoire_LesFantomesA50_QuitterMontreLesCredits()
        Executer(Sub()
                     PartieADeux()
                     ' With revele False, hunters never pick a ghost's square, so FantomTrouvé
                     ' stays 0 and only Score can end the game.
                     JouerJusquALaFin(False)
                     Assert.True(Jeu.Score >= 50)
                     Assert.True(Programme.Forms.Victoire_Fantome.Visible)
                     Programme.Forms.Victoire_Fantome.Btn_quitter.PerformClick()
                     Assert.True(Programme.Forms.Credits.Visible)
                     ' Menu sur les crédits : la partie suivante repart de zéro.
                     Programme.Forms.Credits.Btn_menu.PerformClick()
                     ChoisirRoles("FFC")
                     ' A new three-player game: the hunter joueur3 is listed twice, and nothing
                     ' remains from the finished game.
                     Assert.Equal({"joueur1", "joueur2", "joueur3", "joueur3"}, Jeu.ListeJoueur.Select(Function(j) j.Nom))
                 End Sub)
    End Sub

    <Fact>
    Public Sub Victoire_LesChasseursAuxQuatreFantomes_MenuRepartDeZero()
        Executer(Sub()
                     PartieADeux()
                     ' Keeps the finished game's Jeux, because Jeu() reads whatever Rôle_joueur1
                     ' holds later.
                     Dim premiere As Jeux = Jeu
                     ' With revele True, hunters always pick a square where a ghost hides, so they
                     ' can reach all four ghosts.
                     JouerJusquALaFin(True)
                     Assert.Equal(4, premiere.FantomTrouvé)
                     Programme.Forms.Victoire_Chasseur.btnmenu.PerformClick()
                     Assert.True(Programme.Forms.Main.Visible)
                     Assert.Same(Programme.Forms.Main, Application.OpenForms.Cast(Of Form).Single())
                     ChoisirRoles("C", 2)
                     ' The new Rôle_joueur1 brings a new Jeux holding only the new joueur1.
                     Assert.NotSame(premiere, Jeu)
                     Assert.Equal(1, Jeu.ListeJoueur.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub QuatreJoueurs_FantomeSorti_SonTourPasse_Victoire45_RolesNeufsEnsuite()
        Executer(Sub()
                     JusquAuxFantomes("CFCF")
                     PlacerFantomes()
                     ' V et R (joueur2) en 00 et 01, B et G (joueur4) en 02 et 03.
                     Dim plateau = Programme.Forms.PlateauTuilesDetruites
                     ' (1,0) and (1,2) are ghost clicks beside V at (0,0) and B at (0,2); (0,0)
                     ' and (0,1) are hunter clicks that find V and R, both of joueur2's ghosts.
                     Cliquer(1, 0)
                     Cliquer(0, 0)
                     Cliquer(1, 2)
                     Cliquer(0, 1)
                     Assert.Equal(2, Jeu.FantomTrouvé)
                     Dim score As Integer = Jeu.Score
                     Assert.Equal("joueur2", plateau.lbl_joueur.Text)
                     ' joueur2 has no ghost left, so this click only passes the turn to joueur3
                     ' and adds nothing to Score.
                     Cliquer(5, 5)
                     Assert.Equal("joueur3", plateau.lbl_joueur.Text)
                     Assert.Equal(score, Jeu.Score)
                     JouerJusquALaFin(False)
                     Assert.InRange(Jeu.Score, 45, 49)
                     Assert.True(Programme.Forms.Victoire_Fantome.Visible)
                     Programme.Forms.Victoire_Fantome.BtnMenu.PerformClick()
                     ' A new four-player game with roles F, C, F: player 4's hunter option is open
                     ' again and its ghost option unchecked, so nothing carries over from the last
                     ' game's player 4.
                     ChoisirRoles("FCF", 4)
                     Assert.True(Programme.Forms.Role_joueur_4.optChasseur.Enabled)
                     Assert.False(Programme.Forms.Role_joueur_4.optFantome.Checked)
                 End Sub)
    End Sub
End Class
