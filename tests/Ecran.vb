Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Bibliotheque
Imports IHM_Phantom_Society
Imports Programme = IHM_Phantom_Society.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Les écrans par défaut du programme appartiennent au fil qui les crée : chaque test passe par un
''' seul fil d'interface et laisse derrière lui des écrans neufs.
''' </summary>
Friend Module Ecran
    Private ReadOnly travaux As New BlockingCollection(Of Action)()
    Private fil As Thread
    Private perdue As Exception
    Friend ReadOnly Gauche As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

    ''' <summary>
    ''' Une exception qu'un écran lève pendant qu'il se charge fait échouer le test au lieu d'ouvrir
    ''' une boîte qui l'attendrait.
    ''' </summary>
    Sub New()
        AddHandler Application.ThreadException, Sub(o, e) If perdue Is Nothing Then perdue = e.Exception
    End Sub

    Friend Sub Executer(test As Action)
        If fil Is Nothing Then
            fil = New Thread(Sub()
                                 For Each travail As Action In travaux.GetConsumingEnumerable()
                                     travail()
                                 Next
                             End Sub)
            fil.IsBackground = True
            fil.SetApartmentState(ApartmentState.STA)
            fil.Start()
        End If
        Dim fini As New ManualResetEvent(False)
        perdue = Nothing
        travaux.Add(Sub()
                        Try
                            test()
                        Catch ex As Exception
                            If perdue Is Nothing Then perdue = ex
                        Finally
                            Fermer()
                            fini.Set()
                        End Try
                    End Sub)
        fini.WaitOne()
        If perdue IsNot Nothing Then ExceptionDispatchInfo.Capture(perdue).Throw()
    End Sub

    ''' <summary>
    ''' Ferme tous les écrans par défaut : le suivant qu'on demande est un nouvel écran.
    ''' </summary>
    Friend Sub Fermer()
        Dim formes As Object = Programme.Forms
        For Each p As PropertyInfo In formes.GetType().GetProperties()
            p.SetValue(formes, Nothing)
        Next
    End Sub

    ''' <summary>
    ''' Démarre le programme comme au lancement et fait l'action une fois le menu ouvert ; rend
    ''' True si le programme s'est alors terminé, sinon le ferme et rend False.
    ''' </summary>
    Friend Function Lancer(action As Action) As Boolean
        Dim termine As Boolean = True
        Executer(Sub()
                     Dim fait As Boolean = False
                     Dim minuteur As New Windows.Forms.Timer With {.Interval = 200}
                     AddHandler minuteur.Tick, Sub()
                                                   If Not fait Then
                                                       fait = True
                                                       action()
                                                   Else
                                                       minuteur.Stop()
                                                       termine = False
                                                       Programme.Forms.Main.Close()
                                                   End If
                                               End Sub
                     minuteur.Start()
                     Call New IHM_Phantom_Society.My.MyApplication().Run(New String() {})
                     minuteur.Dispose()
                 End Sub)
        Return termine
    End Function

    Friend Sub Declencher(objet As Object, evenement As String, args As EventArgs)
        Try
            objet.GetType().GetMethod("On" & evenement, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(objet, New Object() {args})
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ''' <summary>
    ''' Fait entrer puis lâcher les données sur la cible, comme à la fin d'un glisser-déposer, et
    ''' rend l'effet que la cible a accepté.
    ''' </summary>
    Friend Function Deposer(cible As Control, donnees As DataObject) As DragDropEffects
        Dim args As New DragEventArgs(donnees, 1, 0, 0, DragDropEffects.Move, DragDropEffects.None)
        Declencher(cible, "DragEnter", args)
        If args.Effect <> DragDropEffects.None Then Declencher(cible, "DragDrop", args)
        Return args.Effect
    End Function

    ''' <summary>
    ''' Fait l'action et rend le texte de la boîte de message qu'elle ouvre, après l'avoir fermée.
    ''' Sous Mono, la boîte est un des Application.OpenForms et garde son texte dans msgbox_text.
    ''' </summary>
    Friend Function Message(action As Action) As String
        Dim texte As String = Nothing
        Dim minuteur As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler minuteur.Tick, Sub()
                                      Dim boite As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                      If boite IsNot Nothing Then
                                          minuteur.Stop()
                                          texte = CStr(boite.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(boite))
                                          boite.Close()
                                      End If
                                  End Sub
        minuteur.Start()
        action()
        minuteur.Dispose()
        Return texte
    End Function

    Friend Function Trouver(Of T As Control)(ecran As Form, nom As String) As T
        Return CType(ecran.Controls.Find(nom, True)(0), T)
    End Function

    Friend Function Jeu() As Jeux
        Return Programme.Forms.Rôle_joueur1.PhSociety
    End Function

    ''' <summary>
    ''' Depuis le menu : le nombre de joueurs, puis le rôle de chacun ("C" chasseur, "F" fantôme)
    ''' sur son écran, parmi les rôles qu'il laisse choisir. Par défaut, autant de joueurs que de
    ''' rôles.
    ''' </summary>
    Friend Sub ChoisirRoles(roles As String, Optional joueurs As Integer = 0)
        Programme.Forms.Main.Show()
        Programme.Forms.Main.cmdJouer.PerformClick()
        Trouver(Of RadioButton)(Programme.Forms.ChoixNbJ, "opt" & If(joueurs = 0, roles.Length, joueurs) & "J").Checked = True
        Programme.Forms.ChoixNbJ.cmdValider.PerformClick()
        Dim ecrans As Func(Of Form)() = {Function() Programme.Forms.Rôle_joueur1, Function() Programme.Forms.Rôle_joueur_2, Function() Programme.Forms.Rôle_joueur_3, Function() Programme.Forms.Role_joueur_4}
        For i As Integer = 0 To roles.Length - 1
            Dim ecran As Form = ecrans(i)()
            Assert.True(ecran.Visible)
            Dim choix As RadioButton = Trouver(Of RadioButton)(ecran, If(roles(i) = "C"c, "optChasseur", "optFantome"))
            Assert.True(choix.Enabled)
            choix.Checked = True
            Trouver(Of Button)(ecran, "cmdValider").PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Dépose les couleurs dans les cases de l'écran, dans l'ordre, puis valide.
    ''' </summary>
    Friend Sub ChoisirCouleurs(ecran As Form, ParamArray couleurs As Color())
        For i As Integer = 0 To couleurs.Length - 1
            Assert.Equal(DragDropEffects.Move, Deposer(Trouver(Of PictureBox)(ecran, "Pic_Case" & (i + 1)), New DataObject("System.Drawing.Color", couleurs(i))))
        Next
        Trouver(Of Button)(ecran, "cmd_Valider").PerformClick()
    End Sub

    Friend Function Cases(panneau As Panel) As List(Of PictureBox)
        Return panneau.Controls.Cast(Of PictureBox)().OrderBy(Function(p) p.Tag.ToString()).ToList()
    End Function

    ''' <summary>
    ''' Le joueur affiché glisse une pièce de sa couleur sur la case libre suivante, autant de fois
    ''' que demandé.
    ''' </summary>
    Friend Sub PlacerTuiles(nombre As Integer)
        Dim plateau As PlateauPlacementTuile = Programme.Forms.PlateauPlacementTuile
        For n As Integer = 1 To nombre
            Dim joueur As Joueur = Jeu.ListeJoueur.Find(Function(j) j.Nom = plateau.lbl_joueur.Text)
            Dim couleurs As String = joueur.Couleur(0) & If(joueur.Couleur2, " ")(0)
            Dim piece As PictureBox = plateau.pnlTuilesDroite.Controls.Cast(Of PictureBox)().OrderBy(Function(p) CInt(p.Name.Substring(10))).First(Function(p) p.Image IsNot Nothing AndAlso couleurs.Contains(p.Image.Tag.ToString()(0)))
            Declencher(piece, "MouseDown", Gauche)
            Dim libre As PictureBox = Cases(plateau.pnlTuilesGauche).First(Function(p) p.Image Is Nothing)
            Assert.Equal(DragDropEffects.Move, Deposer(libre, New DataObject(DataFormats.Bitmap, piece.Image)))
            ' Comme PictureBox_MouseMove après un déplacement accepté.
            piece.Image = Nothing
        Next
    End Sub

    ''' <summary>
    ''' Le joueur affiché (à deux joueurs, le seul fantôme) glisse un de ses fantômes sur la
    ''' première pièce de sa couleur, jusqu'aux quatre.
    ''' </summary>
    Friend Sub PlacerFantomes()
        Dim plateau As PlateauPlacerFantome = Programme.Forms.PlateauPlacerFantome
        Dim fantomes As PictureBox() = {plateau.picFantomeBlanc, plateau.picFantomeBleu, plateau.picFantomeRouge, plateau.picFantomeVert}
        While fantomes.Any(Function(p) p.Image IsNot Nothing)
            Dim joueur As Fantome = Jeu.ListeFantome.Find(Function(j) j.Nom = plateau.lbl_joueur.Text)
            Dim siens As String = If(Programme.Forms.ChoixNbJ.Choix2J, "GBRV", joueur.CouleurFantome(0) & joueur.CouleurFantome2(0))
            Dim fantome As PictureBox = fantomes.First(Function(p) p.Image IsNot Nothing AndAlso siens.Contains(p.Image.Tag.ToString()))
            Declencher(fantome, "MouseDown", Gauche)
            Dim piece As PictureBox = Cases(plateau.pnlTuilesGauche).First(Function(p) p.AllowDrop AndAlso p.Image.Tag.ToString()(0) = fantome.Image.Tag.ToString())
            Assert.Equal(DragDropEffects.Move, Deposer(piece, New DataObject(DataFormats.Bitmap, fantome.Image)))
            fantome.Image = Nothing
        End While
        plateau.cmdValider.PerformClick()
    End Sub

    ''' <summary>
    ''' Depuis le menu jusqu'au placement des pièces, les couleurs prises dans l'ordre vert, rouge,
    ''' bleu, gris : pour les joueurs, puis à 3 ou 4 joueurs pour les fantômes.
    ''' </summary>
    Friend Sub JusquAuxTuiles(roles As String)
        ChoisirRoles(roles)
        ChoisirCouleurs(Programme.Forms.ChoixCouleur, Color.SeaGreen, Color.Firebrick, Color.CornflowerBlue, Color.DarkGray)
        If roles.Length > 2 Then ChoisirCouleurs(Programme.Forms.ChoixCouleurFantome, Color.SeaGreen, Color.Firebrick, Color.CornflowerBlue, Color.DarkGray)
    End Sub

    Friend Sub JusquAuxFantomes(roles As String)
        JusquAuxTuiles(roles)
        PlacerTuiles(36)
        Programme.Forms.PlateauPlacementTuile.cmdValider.PerformClick()
    End Sub

    ''' <summary>
    ''' Une partie à deux jusqu'au plateau de destruction : joueur1 chasseur (vert, rouge), joueur2
    ''' fantôme (bleu, gris). Les fantômes V, B, R et G se cachent en 00, 01, 30 et 31.
    ''' </summary>
    Friend Sub PartieADeux()
        JusquAuxFantomes("CF")
        PlacerFantomes()
    End Sub

    Friend Function CaseDetruite(ligne As Integer, colonne As Integer) As PictureBox
        Return Cases(Programme.Forms.PlateauTuilesDetruites.pnlTuilesGauche).First(Function(p) p.Tag.ToString() = ligne & colonne)
    End Function

    Friend Sub Cliquer(ligne As Integer, colonne As Integer)
        Declencher(CaseDetruite(ligne, colonne), "MouseClick", Gauche)
    End Sub
End Module
