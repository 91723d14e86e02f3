''' <summary>
''' Shows scrolling credits: once the form loads, each timer tick moves seven controls up together,
''' so they scroll as a block. The quit button closes this form and also the default Main form
''' instance. The menu button makes Main visible again before closing, which undoes the hiding Main
''' does when it opens Credits.
''' </summary>
Public Class Credits
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick subtracts 5 pixels from Y only, so a control at Y=400 is at Y=395 after one
        ' tick and at Y=350 after ten. All seven moves use the same step, so the spacing between
        ' controls stays fixed.
        LblPapy.Location = New Point(LblPapy.Location.X, LblPapy.Location.Y - 5)
        LblFab.Location = New Point(LblFab.Location.X, LblFab.Location.Y - 5)
        PicLogo.Location = New Point(PicLogo.Location.X, PicLogo.Location.Y - 5)
        LblBenjam.Location = New Point(LblBenjam.Location.X, LblBenjam.Location.Y - 5)
        LblLeBon.Location = New Point(LblLeBon.Location.X, LblLeBon.Location.Y - 5)
        LblValdabex.Location = New Point(LblValdabex.Location.X, LblValdabex.Location.Y - 5)
        Lbltut.Location = New Point(Lbltut.Location.X, Lbltut.Location.Y - 5)
    End Sub

    Private Sub Credits_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    Private Sub BtnQuitter_Click(sender As Object, e As EventArgs) Handles BtnQuitter.Click
        Me.Close()
        Main.Close()
    End Sub

    Private Sub Btn_menu_Click(sender As Object, e As EventArgs) Handles Btn_menu.Click
        Main.Visible = True
        Me.Close()
    End Sub
End Class
