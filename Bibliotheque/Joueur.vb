''' <summary>
''' Couleur et Couleur2 tiennent les noms des couleurs : "GRIS", "ROUGE", "BLEU" ou "VERT".
''' </summary>
Public Class Joueur
    Public Nom As String
    Public Couleur As String
    Public Couleur2 As String

    Public Sub New(nom As String)
        Me.Nom = nom
    End Sub
End Class

Public Class Chasseur
    Inherits Joueur

    Public Sub New(nom As String)
        MyBase.New(nom)
    End Sub
End Class

''' <summary>
''' Avec 3 ou 4 joueurs, CouleurFantome et CouleurFantome2 sont les couleurs des deux fantômes que
''' ce joueur déplace.
''' </summary>
Public Class Fantome
    Inherits Joueur
    Public CouleurFantome As String
    Public CouleurFantome2 As String

    Public Sub New(nom As String)
        MyBase.New(nom)
    End Sub
End Class
