''' <summary>
''' Une partie : les joueurs, les 36 pièces, les quatre fantômes, les dégâts faits par les fantômes
''' (Score) et le nombre de fantômes trouvés (FantomTrouvé).
''' </summary>
Public Class Jeux
    Public ListeJoueur As New List(Of Joueur)
    Public ListeChasseur As New List(Of Chasseur)
    Public ListeFantome As New List(Of Fantome)
    Public ListeTuile As New List(Of Tuile_piece)
    Public ListeTuileFantome As New List(Of Tuile_fantome)
    Public ListeTuileFantome1 As New List(Of Tuile_fantome)
    Public ListeTuileFantome2 As New List(Of Tuile_fantome)
    Public Score As Integer = 0
    Public FantomTrouvé As Integer = 0
    Private lignes As Integer
    Private colonnes As Integer

    Public Sub New(lignes As Integer, colonnes As Integer)
        Me.lignes = lignes
        Me.colonnes = colonnes
    End Sub

    ''' <summary>
    ''' Les pièces portent les noms que Plateau_Load donne à leurs images : pour chaque couleur
    ''' X6 à X1 puis X11, X21, X31, qui valent 1 comme X1.
    ''' </summary>
    Public Sub InitialisationTuile()
        For Each couleur As String In {"V", "R", "B", "G"}
            For Each valeur As String In {"6", "5", "4", "3", "2", "1", "11", "21", "31"}
                ListeTuile.Add(New Tuile_piece With {.Name = couleur & valeur, .Position = HorsPlateau()})
            Next
        Next
        For Each couleur As String In {"G", "B", "R", "V"}
            ListeTuileFantome.Add(New Tuile_fantome With {.Name = couleur, .Position = HorsPlateau()})
        Next
    End Sub

    Public Sub PlacementTuilePiece(tuile As Tuile_piece, emplacement As Emplacement)
        tuile.Position = emplacement
    End Sub

    ''' <summary>
    ''' Un fantôme se cache sur une pièce de sa couleur où aucun autre fantôme ne se cache.
    ''' </summary>
    Public Function VerifTuileFantome(fantome As Tuile_fantome, emplacement As Emplacement) As Boolean
        Dim tuile As Tuile_piece = TuileSur(emplacement)
        If tuile Is Nothing OrElse tuile.Name.Substring(0, 1) <> fantome.Name Then
            Return False
        End If
        Return Not ListeTuileFantome.Exists(Function(autre) autre IsNot fantome AndAlso MemeCase(autre.Position, emplacement))
    End Function

    Public Sub PlacementTuileFantome(fantome As Tuile_fantome, emplacement As Emplacement)
        fantome.Position = emplacement
    End Sub

    ''' <summary>
    ''' Détruit la pièce de cette case. Le fantôme qui s'y cache est trouvé et sort du plateau, sans
    ''' changer Score ; sinon Score gagne la valeur de la pièce. Une case sans pièce ne change rien.
    ''' </summary>
    Public Sub DestructionTuile_Chasseur(emplacement As Emplacement)
        Dim tuile As Tuile_piece = TuileSur(emplacement)
        If tuile Is Nothing Then Exit Sub
        tuile.Position = HorsPlateau()
        Dim fantome As Tuile_fantome = ListeTuileFantome.Find(Function(f) MemeCase(f.Position, emplacement))
        If fantome IsNot Nothing Then
            FantomTrouvé += 1
            fantome.Position = HorsPlateau()
        Else
            Score += CInt(tuile.Name.Substring(tuile.Name.Length - 1))
        End If
    End Sub

    ''' <summary>
    ''' Vrai quand une pièce se tient sur cette case, en ligne, en colonne ou en diagonale d'un des
    ''' fantômes encore en jeu de la liste, avec seulement des pièces détruites entre les deux. Ne
    ''' change rien : l'écran appelle ensuite DestructionTuile_Chasseur.
    ''' </summary>
    Public Function DestructionTuile_Fantome(emplacement As Emplacement, fantomes As List(Of Tuile_fantome)) As Boolean
        If TuileSur(emplacement) Is Nothing Then Return False
        For Each fantome As Tuile_fantome In fantomes
            If fantome.Position.Coord.X < lignes AndAlso fantome.Position.Coord.Y < colonnes AndAlso EnLigneLibre(fantome.Position, emplacement) Then
                Return True
            End If
        Next
        Return False
    End Function

    Private Function EnLigneLibre(depart As Emplacement, arrivee As Emplacement) As Boolean
        Dim dx As Integer = arrivee.Coord.X - depart.Coord.X
        Dim dy As Integer = arrivee.Coord.Y - depart.Coord.Y
        If (dx = 0 And dy = 0) Or (dx <> 0 And dy <> 0 And Math.Abs(dx) <> Math.Abs(dy)) Then
            Return False
        End If
        Dim x As Integer = depart.Coord.X + Math.Sign(dx)
        Dim y As Integer = depart.Coord.Y + Math.Sign(dy)
        While x <> arrivee.Coord.X Or y <> arrivee.Coord.Y
            If TuileSur(New Emplacement(New Coordonnee(x, y))) IsNot Nothing Then Return False
            x += Math.Sign(dx)
            y += Math.Sign(dy)
        End While
        Return True
    End Function

    Private Function TuileSur(emplacement As Emplacement) As Tuile_piece
        Return ListeTuile.Find(Function(t) MemeCase(t.Position, emplacement))
    End Function

    Private Function MemeCase(a As Emplacement, b As Emplacement) As Boolean
        Return a.Coord.X = b.Coord.X And a.Coord.Y = b.Coord.Y
    End Function

    Private Function HorsPlateau() As Emplacement
        Return New Emplacement(New Coordonnee(99, 99))
    End Function
End Class
