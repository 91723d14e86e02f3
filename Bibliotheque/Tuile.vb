''' <summary>
''' Une pièce du plateau, nommée par sa couleur puis sa valeur ("V6", "R11"...). Avant d'être
''' placée et une fois détruite, elle se tient hors du plateau.
''' </summary>
Public Class Tuile_piece
    Public Name As String
    Public Position As Emplacement
End Class

''' <summary>
''' Un fantôme, nommé par la première lettre de sa couleur ("G", "B", "R", "V"). Avant d'être
''' placé et une fois trouvé, il se tient hors du plateau.
''' </summary>
Public Class Tuile_fantome
    Public Name As String
    Public Position As Emplacement
End Class
