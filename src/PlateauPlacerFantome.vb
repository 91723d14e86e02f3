' Lets players drag ghost pictures onto board tiles and records each accepted placement in
' Rôle_joueur1.PhSociety. Pressing a ghost box stores its colour letter, and moving the mouse with
' the left button held starts the drag. DragEnter allows the move only onto a tile whose image tag
' starts with that letter and, when Choix2J is false, only for the current player's colours.
' DragDrop asks VerifTuileFantome before calling PlacementTuileFantome, then passes the turn when
' Choix2J is false. The validate button moves on to PlateauTuilesDetruites only once all four
' ghost boxes are empty.
Imports Bibliotheque

Public Class PlateauPlacerFantome
    ''' <summary>
    ''' Colour letter of the ghost box last pressed, copied from its image tag. It is Nothing until
    ''' the first press, and DragEnter refuses every drop while it is Nothing.
    ''' </summary>
    Dim Couleurfantome As String
    ''' <summary>
    ''' Index into PhSociety.ListeFantome of the player whose turn it is. It only takes 0 or 1 and
    ''' changes only when Choix2J is false.
    ''' </summary>
    Private joueur As Byte = 0
    ''' <summary>
    ''' DoDragDrop blocks until the drop ends. The source box is emptied only when the returned
    ''' effect is not None, so a refused drop leaves the ghost where it was.
    ''' </summary>
    Private Sub PlateauPlacerFantome_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox37.MouseMove, PictureBox38.MouseMove, PictureBox39.MouseMove, PictureBox40.MouseMove, PictureBox41.MouseMove, PictureBox42.MouseMove, PictureBox43.MouseMove, PictureBox44.MouseMove, PictureBox45.MouseMove, PictureBox46.MouseMove, PictureBox47.MouseMove, PictureBox48.MouseMove, PictureBox49.MouseMove, PictureBox50.MouseMove, PictureBox51.MouseMove, PictureBox52.MouseMove, PictureBox53.MouseMove, PictureBox54.MouseMove, PictureBox55.MouseMove, PictureBox56.MouseMove, PictureBox57.MouseMove, PictureBox58.MouseMove, PictureBox59.MouseMove, PictureBox60.MouseMove, PictureBox61.MouseMove, PictureBox62.MouseMove, PictureBox63.MouseMove, PictureBox64.MouseMove, PictureBox65.MouseMove, PictureBox66.MouseMove, PictureBox67.MouseMove, PictureBox68.MouseMove, PictureBox69.MouseMove, PictureBox70.MouseMove, PictureBox71.MouseMove, PictureBox72.MouseMove, picFantomeBlanc.MouseMove, picFantomeBleu.MouseMove, picFantomeRouge.MouseMove, picFantomeVert.MouseMove
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        If e.Button = MouseButtons.Left And pic.Image IsNot Nothing Then
            If pic.DoDragDrop(New DataObject(DataFormats.Bitmap, pic.Image), DragDropEffects.Move) And pic.Image IsNot Nothing Then pic.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Decides whether a tile may receive the dragged ghost. The target must already show an image
    ''' whose tag's first letter equals Couleurfantome's; for example, a ghost tagged "R" may only
    ''' enter a tile whose image tag begins with R.
    ''' </summary>
    Private Sub PlateauPlacerFantome_DragEnter(sender As Object, e As DragEventArgs) Handles MyBase.DragEnter, PictureBox1.DragEnter, PictureBox2.DragEnter, PictureBox3.DragEnter, PictureBox4.DragEnter, PictureBox5.DragEnter, PictureBox6.DragEnter, PictureBox7.DragEnter, PictureBox8.DragEnter, PictureBox9.DragEnter, PictureBox10.DragEnter, PictureBox11.DragEnter, PictureBox12.DragEnter, PictureBox13.DragEnter, PictureBox14.DragEnter, PictureBox15.DragEnter, PictureBox16.DragEnter, PictureBox17.DragEnter, PictureBox18.DragEnter, PictureBox19.DragEnter, PictureBox20.DragEnter, PictureBox21.DragEnter, PictureBox22.DragEnter, PictureBox23.DragEnter, PictureBox24.DragEnter, PictureBox25.DragEnter, PictureBox26.DragEnter, PictureBox27.DragEnter, PictureBox28.DragEnter, PictureBox29.DragEnter, PictureBox30.DragEnter, PictureBox31.DragEnter, PictureBox32.DragEnter, PictureBox33.DragEnter, PictureBox34.DragEnter, PictureBox35.DragEnter, PictureBox36.DragEnter, PictureBox37.DragEnter, PictureBox38.DragEnter, PictureBox39.DragEnter, PictureBox40.DragEnter, PictureBox41.DragEnter, PictureBox42.DragEnter, PictureBox43.DragEnter, PictureBox44.DragEnter, PictureBox45.DragEnter, PictureBox46.DragEnter, PictureBox47.DragEnter, PictureBox48.DragEnter, PictureBox49.DragEnter, PictureBox50.DragEnter, PictureBox51.DragEnter, PictureBox52.DragEnter, PictureBox53.DragEnter, PictureBox54.DragEnter, PictureBox55.DragEnter, PictureBox56.DragEnter, PictureBox57.DragEnter, PictureBox58.DragEnter, PictureBox59.DragEnter, PictureBox60.DragEnter, PictureBox61.DragEnter, PictureBox62.DragEnter, PictureBox63.DragEnter, PictureBox64.DragEnter, PictureBox65.DragEnter, PictureBox66.DragEnter, PictureBox67.DragEnter, PictureBox68.DragEnter, PictureBox69.DragEnter, PictureBox70.DragEnter, PictureBox71.DragEnter, PictureBox72.DragEnter
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        If ChoixNbJ.Choix2J Then
            If e.Data.GetDataPresent(DataFormats.Bitmap) AndAlso pic.Image IsNot Nothing AndAlso Couleurfantome IsNot Nothing AndAlso pic.Image.Tag.ToString.Substring(0, 1) = Couleurfantome.Substring(0, 1) Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        Else
            ' With Choix2J false, the colour must also be one of the two colours of the player at
            ' index joueur, compared by first letter only.
            If e.Data.GetDataPresent(DataFormats.Bitmap) AndAlso pic.Image IsNot Nothing AndAlso Couleurfantome IsNot Nothing AndAlso pic.Image.Tag.ToString.Substring(0, 1) = Couleurfantome.Substring(0, 1) AndAlso (Couleurfantome.Substring(0, 1) = Rôle_joueur1.PhSociety.ListeFantome(joueur).CouleurFantome.Substring(0, 1) Or Couleurfantome.Substring(0, 1) = Rôle_joueur1.PhSociety.ListeFantome(joueur).CouleurFantome2.Substring(0, 1)) Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        End If


    End Sub
    Private Sub PlateauPlacerFantome_DragDrop(sender As Object, e As DragEventArgs) Handles MyBase.DragDrop, PictureBox1.DragDrop, PictureBox2.DragDrop, PictureBox3.DragDrop, PictureBox4.DragDrop, PictureBox5.DragDrop, PictureBox6.DragDrop, PictureBox7.DragDrop, PictureBox8.DragDrop, PictureBox9.DragDrop, PictureBox10.DragDrop, PictureBox11.DragDrop, PictureBox12.DragDrop, PictureBox13.DragDrop, PictureBox14.DragDrop, PictureBox15.DragDrop, PictureBox16.DragDrop, PictureBox17.DragDrop, PictureBox18.DragDrop, PictureBox19.DragDrop, PictureBox20.DragDrop, PictureBox21.DragDrop, PictureBox22.DragDrop, PictureBox23.DragDrop, PictureBox24.DragDrop, PictureBox25.DragDrop, PictureBox26.DragDrop, PictureBox27.DragDrop, PictureBox28.DragDrop, PictureBox29.DragDrop, PictureBox30.DragDrop, PictureBox31.DragDrop, PictureBox32.DragDrop, PictureBox33.DragDrop, PictureBox34.DragDrop, PictureBox35.DragDrop, PictureBox36.DragDrop, PictureBox37.DragDrop, PictureBox38.DragDrop, PictureBox39.DragDrop, PictureBox40.DragDrop, PictureBox41.DragDrop, PictureBox42.DragDrop, PictureBox43.DragDrop, PictureBox44.DragDrop, PictureBox45.DragDrop, PictureBox46.DragDrop, PictureBox47.DragDrop, PictureBox48.DragDrop, PictureBox49.DragDrop, PictureBox50.DragDrop, PictureBox51.DragDrop, PictureBox52.DragDrop, PictureBox53.DragDrop, PictureBox54.DragDrop, PictureBox55.DragDrop, PictureBox56.DragDrop, PictureBox57.DragDrop, PictureBox58.DragDrop, PictureBox59.DragDrop, PictureBox60.DragDrop, PictureBox61.DragDrop, PictureBox62.DragDrop, PictureBox63.DragDrop, PictureBox64.DragDrop, PictureBox65.DragDrop, PictureBox66.DragDrop, PictureBox67.DragDrop, PictureBox68.DragDrop, PictureBox69.DragDrop, PictureBox70.DragDrop, PictureBox71.DragDrop, PictureBox72.DragDrop, picFantomeBlanc.DragDrop, picFantomeBleu.DragDrop, picFantomeRouge.DragDrop, picFantomeVert.DragDrop

        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        ' The box's Tag encodes its cell: the first character is x and the rest is y, so a Tag of
        ' "310" gives x = 3 and y = 10. x therefore has to be a single digit.
        Dim x As Integer = Int(pic.Tag.ToString().Substring(0, 1))
        Dim y As Integer = Int(pic.Tag.ToString().Substring(1))
        ' The image is set before the check because the tile lookup just below reads its name from
        ' pic.Image.Tag. A refused ghost gives the room its image back.
        Dim ancienneImage As Image = pic.Image
        pic.Image = CType(e.Data.GetData(DataFormats.Bitmap), Image)
        If Rôle_joueur1.PhSociety.VerifTuileFantome(Rôle_joueur1.PhSociety.ListeTuileFantome.Find(Function(x1) x1.Name = pic.Image.Tag.ToString), New Emplacement(New Coordonnee(x, y))) Then
            ' Turning AllowDrop off stops the occupied tile from receiving another ghost.
            pic.AllowDrop = False
            pic.Image = CType(e.Data.GetData(DataFormats.Bitmap), Image)
            ' Records the placement in the society object, only after VerifTuileFantome has
            ' accepted the same tile and cell.
            Rôle_joueur1.PhSociety.PlacementTuileFantome(Rôle_joueur1.PhSociety.ListeTuileFantome.Find(Function(x2) x2.Name = pic.Image.Tag.ToString), New Emplacement(New Coordonnee(x, y)))
        Else
            ' No move: the ghost stays in its box and the same player drops again.
            pic.Image = ancienneImage
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        ' In four-player mode the turn index flips between 0 and 1 after every accepted drop.
        If Not ChoixNbJ.Choix2J Then
            joueur += 1
            ' Wraps the index back to 0, so an index of 1 becomes 2 and then 0, and the two
            ' players alternate.
            If joueur = 2 Then joueur = 0
            ' Shows the name of the player whose turn comes next.
            lbl_joueur.Text = Rôle_joueur1.PhSociety.ListeFantome(joueur).Nom
        End If
    End Sub

    Private Sub PlateauPlacerFantome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each control in both panels is cast to PictureBox, so the panels must hold only picture
        ' boxes. Enabling AllowDrop lets the tiles raise DragEnter and DragDrop.
        For Each Objet As PictureBox In pnlTuilesOuLesFantomesSontPlaces.Controls
            Objet.AllowDrop = True
        Next
        For Each Objet As PictureBox In pnlTuilesGauche.Controls
            Objet.AllowDrop = True
        Next
        ' These letters are what pic_MouseDown copies into Couleurfantome and what DragEnter
        ' compares with the tiles' image tags.
        picFantomeBlanc.Image.Tag = "G"
        picFantomeBleu.Image.Tag = "B"
        picFantomeRouge.Image.Tag = "R"
        picFantomeVert.Image.Tag = "V"
        ' The first turn belongs to the player at index 0.
        lbl_joueur.Text = Rôle_joueur1.PhSociety.ListeFantome(joueur).Nom

    End Sub

    Private Sub cmdValider_Click(sender As Object, e As EventArgs) Handles cmdValider.Click
        ' A ghost box is emptied only by a drop that ends with a move, so four empty boxes mean
        ' all four ghosts were placed.
        If picFantomeBlanc.Image Is Nothing And picFantomeBleu.Image Is Nothing And picFantomeRouge.Image Is Nothing And picFantomeVert.Image Is Nothing Then
            PlateauTuilesDetruites.Show()
            ' The form is hidden rather than closed.
            Me.Visible = False
        Else
            MessageBox.Show("Veuillez placer tous les fantomes")
        End If
    End Sub

    ''' <summary>
    ''' MouseDown fires before the MouseMove that starts the drag, so Couleurfantome already holds
    ''' this ghost's letter when DragEnter checks it. An empty box leaves the previous letter in
    ''' place.
    ''' </summary>
    Private Sub pic_MouseDown(sender As Object, e As MouseEventArgs) Handles picFantomeVert.MouseDown, picFantomeRouge.MouseDown, picFantomeBleu.MouseDown, picFantomeBlanc.MouseDown
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        If pic.Image IsNot Nothing Then
            Couleurfantome = pic.Image.Tag.ToString
        End If
    End Sub
End Class
