''' <summary>
''' Holds the square of a piece or ghost as one Coordonnee.
''' </summary>
Public Class Emplacement
    Public Coord As Coordonnee

    Public Sub New(coord As Coordonnee)
        Me.Coord = coord
    End Sub
End Class
