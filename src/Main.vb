' Main menu form: it loops background music from the moment it loads and hides itself while it
' opens the player-count, credits or rules form. Because it is hidden rather than closed, the
' default instance stays alive for the form it opened, as Credits shows when it sets Main.Visible
' back to True.
Imports Bibliotheque
Imports Bibliotheque.ActivationHero
Imports Bibliotheque.Boutique
Imports Bibliotheque.Joueur
Imports Bibliotheque.Set_Personality

Public Class Main

    'Choix de Joueur1
    Public ChoixRoleFantomeJ1 As Boolean

    Private Sub cmdJouer_Click(sender As Object, e As EventArgs) Handles cmdJouer.Click

        ChoixNbJ.Show()
        ' Hiding keeps this instance and its public ChoixRoleFantomeJ1 field reachable through
        ' Main.
        Me.Visible = False
    End Sub

    Private Sub cmdQuitter_Click(sender As Object, e As EventArgs) Handles cmdQuitter.Click
        Me.Close()
    End Sub

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' BackgroundLoop returns at once and repeats the sound until Audio.Stop is called or
        ' another sound replaces it.
        My.Computer.Audio.Play(My.Resources.MusiquePhantom, AudioPlayMode.BackgroundLoop)
    End Sub


    Private Sub cmdStop_Click(sender As Object, e As EventArgs) Handles cmdStop.Click
        ' Stops whichever sound is playing, including this menu music.
        My.Computer.Audio.Stop()
    End Sub

    Private Sub btn_credits_Click(sender As Object, e As EventArgs) Handles btn_credits.Click
        Credits.Show()
        Me.Visible = False
    End Sub

    Private Sub Btn_regle_Click(sender As Object, e As EventArgs) Handles Btn_regle.Click
        Regles.Show()
        Me.Visible = False
    End Sub
End Class
