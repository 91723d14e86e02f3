''' <summary>
''' Une case du plateau : X la ligne, Y la colonne, de 0 à 5. Hors du plateau, X passe au-dessus de
''' 90.
''' </summary>
Public Class Coordonnee
    Public X As Integer
    Public Y As Integer

    Public Sub New(x As Integer, y As Integer)
        Me.X = x
        Me.Y = y
    End Sub
End Class
