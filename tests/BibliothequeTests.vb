Imports Bibliotheque

''' <summary>
''' Les règles de la partie, par Jeux comme les écrans l'appellent.
''' </summary>
Public Class BibliothequeTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from its own Jeux with all
    ''' pieces and ghosts off the board.
    ''' </summary>
    Private ReadOnly jeu As New Jeux(6, 6)

    Public Sub New()
        ' Without this call both lists stay empty and every Find below returns Nothing.
        jeu.InitialisationTuile()
    End Sub

    Private Function Ici(x As Integer, y As Integer) As Emplacement
        Return New Emplacement(New Coordonnee(x, y))
    End Function

    Private Sub Placer(nom As String, x As Integer, y As Integer)
        jeu.PlacementTuilePiece(jeu.ListeTuile.Find(Function(t) t.Name = nom), Ici(x, y))
    End Sub

    Private Function Fantome(nom As String) As Tuile_fantome
        Return jeu.ListeTuileFantome.Find(Function(t) t.Name = nom)
    End Function

    <Fact>
    Public Sub InitialisationTuile_PiecesFantomesHorsPlateauEtValeurs()
        ' 4 colours times 9 values, with the colours in the order V, R, B, G.
        Assert.Equal(36, jeu.ListeTuile.Count)
        Assert.Equal({"V6", "V5", "V4", "V3", "V2", "V1", "V11", "V21", "V31"}, jeu.ListeTuile.Take(9).Select(Function(t) t.Name))
        Assert.Equal(9, jeu.ListeTuile.Where(Function(t) t.Name.StartsWith("G")).Count())
        Assert.Equal({"G", "B", "R", "V"}, jeu.ListeTuileFantome.Select(Function(t) t.Name))
        Assert.True(jeu.ListeTuile.All(Function(t) t.Position.Coord.X > 90))
        Assert.True(jeu.ListeTuileFantome.All(Function(t) t.Position.Coord.X > 90))
        Placer("V6", 0, 0)
        Placer("G31", 0, 1)
        jeu.DestructionTuile_Chasseur(Ici(0, 0))
        Assert.Equal(6, jeu.Score)
        jeu.DestructionTuile_Chasseur(Ici(0, 1))
        ' Only the last character counts: V6 added 6, and G31 adds 1, not 31, giving 7.
        Assert.Equal(7, jeu.Score)
    End Sub

    <Fact>
    Public Sub VerifTuileFantome_SaCouleurEtUneCaseLibre()
        Placer("V6", 0, 0)
        Placer("R6", 0, 1)
        Assert.True(jeu.VerifTuileFantome(Fantome("V"), Ici(0, 0)))
        ' R6 starts with R, not the ghost's V.
        Assert.False(jeu.VerifTuileFantome(Fantome("V"), Ici(0, 1)))
        Assert.False(jeu.VerifTuileFantome(Fantome("V"), Ici(2, 2)))
        jeu.PlacementTuileFantome(Fantome("R"), Ici(0, 0))
        ' PlacementTuileFantome checks nothing, so R sits on V6 and V is then refused for sharing
        ' the square.
        Assert.False(jeu.VerifTuileFantome(Fantome("V"), Ici(0, 0)))
    End Sub

    <Fact>
    Public Sub DestructionTuile_Chasseur_DetruitOuTrouve()
        Placer("V6", 0, 0)
        Placer("B5", 0, 1)
        jeu.PlacementTuileFantome(Fantome("B"), Ici(0, 1))
        jeu.DestructionTuile_Chasseur(Ici(0, 0))
        Assert.Equal({6, 0}, {jeu.Score, jeu.FantomTrouvé})
        ' The ghost found here makes B5 worth nothing: Score stays 6.
        jeu.DestructionTuile_Chasseur(Ici(0, 1))
        Assert.Equal({6, 1}, {jeu.Score, jeu.FantomTrouvé})
        Assert.True(Fantome("B").Position.Coord.X > 90)
        ' (0,0) already lost its piece, so this call returns at once.
        jeu.DestructionTuile_Chasseur(Ici(0, 0))
        Assert.Equal({6, 1}, {jeu.Score, jeu.FantomTrouvé})
    End Sub

    <Fact>
    Public Sub DestructionTuile_Fantome_EnLigneAvecSeulementDesPiecesDetruitesEntre()
        Placer("V6", 0, 0)
        Placer("R6", 0, 1)
        Placer("R5", 0, 2)
        Placer("R4", 1, 1)
        Placer("R3", 2, 2)
        Placer("R2", 1, 2)
        jeu.PlacementTuileFantome(Fantome("V"), Ici(0, 0))
        Dim siens As New List(Of Tuile_fantome) From {Fantome("V")}
        ' With V at (0,0), (0,1) is next to it in the row and (1,1) is next to it on the diagonal.
        Assert.True(jeu.DestructionTuile_Fantome(Ici(0, 1), siens))
        Assert.True(jeu.DestructionTuile_Fantome(Ici(1, 1), siens))
        ' R6 at (0,1) blocks (0,2), and R4 at (1,1) blocks (2,2); (1,2) is neither straight nor
        ' diagonal from the ghost, and (0,0) is the ghost's own square.
        Assert.False(jeu.DestructionTuile_Fantome(Ici(0, 2), siens))
        Assert.False(jeu.DestructionTuile_Fantome(Ici(2, 2), siens))
        Assert.False(jeu.DestructionTuile_Fantome(Ici(1, 2), siens))
        Assert.False(jeu.DestructionTuile_Fantome(Ici(0, 0), siens))
        Assert.Equal(0, jeu.Score)
        ' With R6 gone, (0,1) has no piece left, and (0,2) has only a destroyed square between it
        ' and the ghost.
        jeu.DestructionTuile_Chasseur(Ici(0, 1))
        Assert.False(jeu.DestructionTuile_Fantome(Ici(0, 1), siens))
        Assert.True(jeu.DestructionTuile_Fantome(Ici(0, 2), siens))
        ' Finding V moves it to X = 99, which fails the X < lignes check, so no square counts for
        ' it.
        jeu.DestructionTuile_Chasseur(Ici(0, 0))
        Assert.False(jeu.DestructionTuile_Fantome(Ici(0, 2), siens))
    End Sub
End Class
