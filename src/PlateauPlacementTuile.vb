' Runs a tile-placement board where players take turns dragging tiles from the right panel onto
' empty cells of the left panel, and each drop is recorded through
' Rôle_joueur1.PhSociety.PlacementTuilePiece. Plateau_Load tags every source image with a letter
' and a value and picks the first player. Pressing a source tile stores its tag in CouleurTuile,
' moving the mouse starts the drag, and DragEnter accepts a target only when that tag's first
' letter matches one of the current player's colours. After each drop the turn passes to the next
' player in ListeJoueur. Once every left cell holds an image, cmdValider copies the board into two
' other forms and hides this one.
Imports Bibliotheque

Public Class PlateauPlacementTuile
    ''' <summary>
    ''' Index into ListeJoueur of the player whose turn it is; set in Plateau_Load and advanced
    ''' after each drop.
    ''' </summary>
    Dim joueur As Byte = 0
    ''' <summary>
    ''' Tag of the last source tile pressed, such as "R5"; DragEnter compares only its first letter.
    ''' </summary>
    Dim CouleurTuile As String
    Dim lst As New List(Of PictureBox)
    Private Sub PictureBox_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox44.MouseMove, PictureBox43.MouseMove, PictureBox42.MouseMove, PictureBox41.MouseMove, PictureBox40.MouseMove, PictureBox39.MouseMove, PictureBox38.MouseMove, PictureBox37.MouseMove, PictureBox72.MouseMove, PictureBox71.MouseMove, PictureBox70.MouseMove, PictureBox69.MouseMove, PictureBox68.MouseMove, PictureBox67.MouseMove, PictureBox66.MouseMove, PictureBox65.MouseMove, PictureBox64.MouseMove, PictureBox63.MouseMove, PictureBox62.MouseMove, PictureBox61.MouseMove, PictureBox60.MouseMove, PictureBox59.MouseMove, PictureBox58.MouseMove, PictureBox57.MouseMove, PictureBox56.MouseMove, PictureBox55.MouseMove, PictureBox54.MouseMove, PictureBox53.MouseMove, PictureBox52.MouseMove, PictureBox51.MouseMove, PictureBox50.MouseMove, PictureBox49.MouseMove, PictureBox48.MouseMove, PictureBox47.MouseMove, PictureBox46.MouseMove, PictureBox45.MouseMove
        Dim pic = DirectCast(sender, PictureBox)
        ' The drag starts only with the left button held over a box that still has an image, so an
        ' emptied source box cannot be dragged again.
        If e.Button = Windows.Forms.MouseButtons.Left And pic.Image IsNot Nothing Then
            ' DoDragDrop waits until the drop ends, and the source is cleared only if a target
            ' accepted the move, so a drag refused by DragEnter or released elsewhere leaves the
            ' tile in place.
            If pic.DoDragDrop(New DataObject(DataFormats.Bitmap, pic.Image), DragDropEffects.Move) <> DragDropEffects.None Then
                pic.Image = Nothing
            End If
        End If
    End Sub

    Private Sub PictureBox_DragEnter(sender As Object, e As DragEventArgs) Handles PictureBox1.DragEnter, PictureBox2.DragEnter, PictureBox3.DragEnter, PictureBox4.DragEnter, PictureBox5.DragEnter, PictureBox6.DragEnter, PictureBox7.DragEnter, PictureBox8.DragEnter, PictureBox9.DragEnter, PictureBox10.DragEnter, PictureBox11.DragEnter, PictureBox12.DragEnter, PictureBox13.DragEnter, PictureBox14.DragEnter, PictureBox15.DragEnter, PictureBox16.DragEnter, PictureBox17.DragEnter, PictureBox18.DragEnter, PictureBox19.DragEnter, PictureBox20.DragEnter, PictureBox21.DragEnter, PictureBox22.DragEnter, PictureBox23.DragEnter, PictureBox24.DragEnter, PictureBox25.DragEnter, PictureBox26.DragEnter, PictureBox27.DragEnter, PictureBox28.DragEnter, PictureBox29.DragEnter, PictureBox30.DragEnter, PictureBox31.DragEnter, PictureBox32.DragEnter, PictureBox33.DragEnter, PictureBox34.DragEnter, PictureBox35.DragEnter, PictureBox36.DragEnter
        ' With no second colour (Couleur2 null or empty), only the first colour is checked;
        ' otherwise a match on either colour is accepted, e.g. tag "B21" passes for a player whose
        ' Couleur or Couleur2 begins with "B".
        If String.IsNullOrEmpty(Rôle_joueur1.PhSociety.ListeJoueur(joueur).Couleur2) Then
            ' CouleurTuile was set by pic_MouseDown, which fires before the MouseMove that starts
            ' the drag, so it holds the dragged tile's tag.
            If e.Data.GetDataPresent(DataFormats.Bitmap) AndAlso CouleurTuile.Substring(0, 1) = Rôle_joueur1.PhSociety.ListeJoueur(joueur).Couleur.Substring(0, 1) Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        Else
            If e.Data.GetDataPresent(DataFormats.Bitmap) AndAlso (CouleurTuile.Substring(0, 1) = Rôle_joueur1.PhSociety.ListeJoueur(joueur).Couleur.Substring(0, 1) Or CouleurTuile.Substring(0, 1) = Rôle_joueur1.PhSociety.ListeJoueur(joueur).Couleur2.Substring(0, 1)) Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If

        End If
    End Sub

    Private Sub PictureBox_DragDrop(sender As Object, e As DragEventArgs) Handles PictureBox1.DragDrop, PictureBox2.DragDrop, PictureBox3.DragDrop, PictureBox4.DragDrop, PictureBox5.DragDrop, PictureBox6.DragDrop, PictureBox7.DragDrop, PictureBox8.DragDrop, PictureBox9.DragDrop, PictureBox10.DragDrop, PictureBox11.DragDrop, PictureBox12.DragDrop, PictureBox13.DragDrop, PictureBox14.DragDrop, PictureBox15.DragDrop, PictureBox16.DragDrop, PictureBox17.DragDrop, PictureBox18.DragDrop, PictureBox19.DragDrop, PictureBox20.DragDrop, PictureBox21.DragDrop, PictureBox22.DragDrop, PictureBox23.DragDrop, PictureBox24.DragDrop, PictureBox25.DragDrop, PictureBox26.DragDrop, PictureBox27.DragDrop, PictureBox28.DragDrop, PictureBox29.DragDrop, PictureBox30.DragDrop, PictureBox31.DragDrop, PictureBox32.DragDrop, PictureBox33.DragDrop, PictureBox34.DragDrop, PictureBox35.DragDrop, PictureBox36.DragDrop, PictureBox44.DragDrop, PictureBox43.DragDrop, PictureBox42.DragDrop, PictureBox41.DragDrop, PictureBox40.DragDrop, PictureBox39.DragDrop, PictureBox38.DragDrop, PictureBox37.DragDrop, PictureBox72.DragDrop, PictureBox71.DragDrop, PictureBox70.DragDrop, PictureBox69.DragDrop, PictureBox68.DragDrop, PictureBox67.DragDrop, PictureBox66.DragDrop, PictureBox65.DragDrop, PictureBox64.DragDrop, PictureBox63.DragDrop, PictureBox62.DragDrop, PictureBox61.DragDrop, PictureBox60.DragDrop, PictureBox59.DragDrop, PictureBox58.DragDrop, PictureBox57.DragDrop, PictureBox56.DragDrop, PictureBox55.DragDrop, PictureBox54.DragDrop, PictureBox53.DragDrop, PictureBox52.DragDrop, PictureBox51.DragDrop, PictureBox50.DragDrop, PictureBox49.DragDrop, PictureBox48.DragDrop, PictureBox47.DragDrop, PictureBox46.DragDrop, PictureBox45.DragDrop
        Dim pic As PictureBox = DirectCast(sender, PictureBox)
        ' The target takes the dragged image, whose Tag from Plateau_Load is used below to find
        ' the matching tile.
        pic.Image = e.Data.GetData(DataFormats.Bitmap)
        ' Turning off AllowDrop stops a second tile from being dropped on the same cell.
        pic.AllowDrop = False
        ' The cell's Tag holds its coordinates: the first character is the row and the rest is the
        ' column, so "34" gives row 3, column 4 and "210" gives row 2, column 10.
        Dim ligne As Integer = Int(pic.Tag.ToString.Substring(0, 1))
        Dim colonne As Integer = Int(pic.Tag.ToString.Substring(1))
        ' Finds the tile in ListeTuile whose Name equals the image tag, such as "V11", and places
        ' it at the parsed coordinates.
        Rôle_joueur1.PhSociety.PlacementTuilePiece(Rôle_joueur1.PhSociety.ListeTuile.Find(Function(x) x.Name = pic.Image.Tag.ToString), New Emplacement(New Coordonnee(ligne, colonne)))
        ' The turn passes to the next player and wraps to index 0 after the last; with three
        ' players the order is 0, 1, 2, 0.
        joueur += 1 : If joueur = Rôle_joueur1.PhSociety.ListeJoueur.Count Then joueur = 0
        ' The label shows whose turn comes next.
        lbl_joueur.Text = Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom

    End Sub

    Private Sub Plateau_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only left-panel cells become drop targets.
        For Each pic As PictureBox In pnlTuilesGauche.Controls
            pic.AllowDrop = True
        Next
        ' Each letter gets nine tiles: the first loop counts val down from 6, the second starts
        ' from the 1 left over and adds 10 each time, so boxes 37 to 45 get V6, V5, V4, V3, V2,
        ' V1, V11, V21, V31.
        Dim val As Byte = 6
        For index = 37 To 41
            ' The string lookup in Controls matches the Name key without regard to case, so
            ' "picturebox37" finds PictureBox37; each such box is expected to already hold an
            ' image.
            DirectCast(pnlTuilesDroite.Controls("picturebox" & index), PictureBox).Image.Tag = "V" & val
            val -= 1
        Next
        For index = 42 To 45
            DirectCast(pnlTuilesDroite.Controls("picturebox" & index), PictureBox).Image.Tag = "V" & val
            val += 10
        Next
        ' val goes back to 6 so boxes 46 to 54 get the same nine values with prefix R; the same
        ' pattern repeats for B and G below.
        val = 6
        For index = 46 To 50
            DirectCast(pnlTuilesDroite.Controls("picturebox" & index), PictureBox).Image.Tag = "R" & val
            val -= 1
        Next
        For index = 51 To 54
            DirectCast(pnlTuilesDroite.Controls("picturebox" & index), PictureBox).Image.Tag = "R" & val
            val += 10
        Next
        val = 6
        For index = 55 To 59
            DirectCast(pnlTuilesDroite.Controls("picturebox" & index), PictureBox).Image.Tag = "B" & val
            val -= 1
        Next
        For index = 60 To 63
            DirectCast(pnlTuilesDroite.Controls("picturebox" & index), PictureBox).Image.Tag = "B" & val
            val += 10
        Next
        val = 6
        For index = 64 To 68
            DirectCast(pnlTuilesDroite.Controls("picturebox" & index), PictureBox).Image.Tag = "G" & val
            val -= 1
        Next
        For index = 69 To 72
            DirectCast(pnlTuilesDroite.Controls("picturebox" & index), PictureBox).Image.Tag = "G" & val
            val += 10
        Next
        ' The first turn goes to the player who is ListeChasseur(0), located by its position in
        ' ListeJoueur.
        joueur = Rôle_joueur1.PhSociety.ListeJoueur.IndexOf(Rôle_joueur1.PhSociety.ListeChasseur(0))
        lbl_joueur.Text = Rôle_joueur1.PhSociety.ListeJoueur(joueur).Nom

    End Sub

    Private Sub cmdValider_Click(sender As Object, e As EventArgs) Handles cmdValider.Click
        ' b becomes True as soon as any left cell is still empty.
        Dim b As Boolean
        For Each pic As PictureBox In pnlTuilesGauche.Controls
            If pic.Image Is Nothing Then
                b = True
            End If
        Next
        ' Only a completely filled board moves on to the next form.
        If b = False Then
            PlateauPlacerFantome.Show()
            ' Images are copied by matching box Name, so the left panels of PlateauPlacerFantome
            ' and PlateauTuilesDetruites need the same box names as this one.
            For Each pic As PictureBox In pnlTuilesGauche.Controls
                For Each pic2 As PictureBox In PlateauPlacerFantome.pnlTuilesGauche.Controls
                    If pic2.Name = pic.Name Then
                        pic2.Image = pic.Image
                    End If
                Next
            Next
            For Each pic As PictureBox In pnlTuilesGauche.Controls
                For Each pic2 As PictureBox In PlateauTuilesDetruites.pnlTuilesGauche.Controls
                    If pic2.Name = pic.Name Then
                        pic2.Image = pic.Image
                    End If
                Next
            Next
            ' The form is hidden, not closed.
            Visible = False
        Else
            MessageBox.Show("Veuillez placer toutes les tuiles")
        End If
    End Sub

    Private Sub pic_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox49.MouseDown, PictureBox45.MouseDown, PictureBox47.MouseDown, PictureBox43.MouseDown, PictureBox44.MouseDown, PictureBox37.MouseDown, PictureBox40.MouseDown, PictureBox42.MouseDown, PictureBox52.MouseDown, PictureBox54.MouseDown, PictureBox51.MouseDown, PictureBox50.MouseDown, PictureBox48.MouseDown, PictureBox46.MouseDown, PictureBox39.MouseDown, PictureBox38.MouseDown, PictureBox55.MouseDown, PictureBox53.MouseDown, PictureBox56.MouseDown, PictureBox58.MouseDown, PictureBox57.MouseDown, PictureBox60.MouseDown, PictureBox59.MouseDown, PictureBox41.MouseDown, PictureBox72.MouseDown, PictureBox69.MouseDown, PictureBox68.MouseDown, PictureBox71.MouseDown, PictureBox70.MouseDown, PictureBox67.MouseDown, PictureBox66.MouseDown, PictureBox65.MouseDown, PictureBox64.MouseDown, PictureBox63.MouseDown, PictureBox62.MouseDown, PictureBox61.MouseDown
        Dim pic As PictureBox = DirectCast(sender, PictureBox)
        ' Records the tile's tag on press, before any drag starts; pressing an empty box keeps the
        ' previous value.
        If pic.Image IsNot Nothing Then
            CouleurTuile = pic.Image.Tag.ToString
        End If
    End Sub
End Class
