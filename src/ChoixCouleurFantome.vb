' Lets the player give each of two ghosts two colours by dragging colour swatches onto four slots,
' then records the choice. A drag can start from any swatch or slot. DragEnter accepts a colour
' only onto a box still showing the default control colour, and DragDrop paints the slot. On
' validation, the colours are written to the two ghosts in Rôle_joueur1.PhSociety, the matching
' tiles are copied into each ghost's tile list, and control passes to PlateauPlacementTuile.
Imports Bibliotheque

Public Class ChoixCouleurFantome
    Private Sub Couleur_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Slots 1 and 2 belong to the first ghost and slots 3 and 4 to the second, so each name is
        ' shown twice; cmd_Valider_Click uses the same pairing.
        lbl_f1.Text = Rôle_joueur1.PhSociety.ListeFantome(0).Nom
        lbl_f2.Text = Rôle_joueur1.PhSociety.ListeFantome(0).Nom
        lbl_f3.Text = Rôle_joueur1.PhSociety.ListeFantome(1).Nom
        lbl_f4.Text = Rôle_joueur1.PhSociety.ListeFantome(1).Nom
        Pic_Case1.AllowDrop = True
        Pic_Case2.AllowDrop = True
        Pic_Case3.AllowDrop = True
        Pic_Case4.AllowDrop = True
        Lbl_erreur.Text = ""
    End Sub

    Private Sub PictureBox_Mousemove(sender As Object, e As MouseEventArgs) Handles Pic_Case1.MouseMove, Pic_Case2.MouseMove, Pic_Case3.MouseMove, Pic_Case4.MouseMove, Pic_CouleurV.MouseMove, Pic_CouleurB.MouseMove, Pic_CouleurR.MouseMove, Pic_CouleurG.MouseMove
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' The box's colour itself is the drag data. The source is cleared only when the drop
            ' reports Move, so a cancelled drag leaves the colour in place.
            If pic.DoDragDrop(pic.BackColor, DragDropEffects.Move) Then
                pic.BackColor = Nothing
            End If
        End If
    End Sub

    Private Sub PictureBox_DragEnter(sender As Object, e As DragEventArgs) Handles Pic_Case1.DragEnter, Pic_Case2.DragEnter, Pic_Case3.DragEnter, Pic_Case4.DragEnter, Pic_CouleurV.DragEnter, Pic_CouleurB.DragEnter, Pic_CouleurR.DragEnter, Pic_CouleurG.DragEnter
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        ' A box that already holds a colour refuses the drop, so each slot takes a single colour.
        If e.Data.GetDataPresent("System.Drawing.Color") And pic.BackColor = Control.DefaultBackColor Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub PictureBox_DragDrop(sender As Object, e As DragEventArgs) Handles Pic_Case1.DragDrop, Pic_Case2.DragDrop, Pic_Case3.DragDrop, Pic_Case4.DragDrop
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        ' If the slot already held one of the four palette colours, that colour is returned to its
        ' swatch before being overwritten.
        If pic.BackColor <> Me.BackColor Then
            Select Case pic.BackColor
                Case Color.DarkGray
                    Pic_CouleurG.BackColor = pic.BackColor
                Case Color.Firebrick
                    Pic_CouleurR.BackColor = pic.BackColor
                Case Color.CornflowerBlue
                    Pic_CouleurB.BackColor = pic.BackColor
                Case Color.SeaGreen
                    Pic_CouleurV.BackColor = pic.BackColor
            End Select
        End If
        pic.BackColor = CType(e.Data.GetData("System.Drawing.Color"), Color)
    End Sub

    Private Sub cmd_Valider_Click(sender As Object, e As EventArgs) Handles cmd_Valider.Click
        ' All four slots must be filled before anything is written; otherwise only the error label
        ' changes.
        If Pic_Case1.BackColor <> Control.DefaultBackColor And Pic_Case2.BackColor <> Control.DefaultBackColor And Pic_Case3.BackColor <> Control.DefaultBackColor And Pic_Case4.BackColor <> Control.DefaultBackColor Then
            Rôle_joueur1.PhSociety.ListeFantome(0).CouleurFantome = CouleurJoueur(Pic_Case1)
            Rôle_joueur1.PhSociety.ListeFantome(0).CouleurFantome2 = CouleurJoueur(Pic_Case2)
            Rôle_joueur1.PhSociety.ListeFantome(1).CouleurFantome = CouleurJoueur(Pic_Case3)
            Rôle_joueur1.PhSociety.ListeFantome(1).CouleurFantome2 = CouleurJoueur(Pic_Case4)
            ' Tiles are matched on the first letter of the colour name. For example, a Firebrick
            ' slot gives "ROUGE", so the tile named "R" is added. List.Find yields Nothing when no
            ' tile has that name.
            Rôle_joueur1.PhSociety.ListeTuileFantome1.Add(Rôle_joueur1.PhSociety.ListeTuileFantome.Find(Function(x) x.Name = CouleurJoueur(Pic_Case1).ToString.Substring(0, 1)))
            Rôle_joueur1.PhSociety.ListeTuileFantome1.Add(Rôle_joueur1.PhSociety.ListeTuileFantome.Find(Function(x) x.Name = CouleurJoueur(Pic_Case2).ToString.Substring(0, 1)))
            Rôle_joueur1.PhSociety.ListeTuileFantome2.Add(Rôle_joueur1.PhSociety.ListeTuileFantome.Find(Function(x) x.Name = CouleurJoueur(Pic_Case3).ToString.Substring(0, 1)))
            Rôle_joueur1.PhSociety.ListeTuileFantome2.Add(Rôle_joueur1.PhSociety.ListeTuileFantome.Find(Function(x) x.Name = CouleurJoueur(Pic_Case4).ToString.Substring(0, 1)))
            PlateauPlacementTuile.Show()
            Me.Close()
            Exit Sub
        Else
            Lbl_erreur.Text = "Veuillez sélectionner les couleurs"
        End If

    End Sub

    ''' <summary>
    ''' Maps each of the four palette colours to its French name; any other colour gives an empty
    ''' string.
    ''' </summary>
    Public Function CouleurJoueur(ByVal couleur As PictureBox) As String
        Select Case couleur.BackColor
            Case Color.DarkGray
                Return "GRIS"
            Case Color.Firebrick
                Return "ROUGE"
            Case Color.CornflowerBlue
                Return "BLEU"
            Case Color.SeaGreen
                Return "VERT"
            Case Else
                Return ""
        End Select

    End Function


    Private Sub ChoixCouleurFantome_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
