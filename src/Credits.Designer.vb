<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Credits
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Credits))
        Me.LblPapy = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LblFab = New System.Windows.Forms.Label()
        Me.PicLogo = New System.Windows.Forms.PictureBox()
        Me.LblBenjam = New System.Windows.Forms.Label()
        Me.LblLeBon = New System.Windows.Forms.Label()
        Me.LblValdabex = New System.Windows.Forms.Label()
        Me.Lbltut = New System.Windows.Forms.Label()
        Me.BtnQuitter = New System.Windows.Forms.Button()
        Me.Btn_menu = New System.Windows.Forms.Button()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblPapy
        '
        Me.LblPapy.AutoSize = True
        Me.LblPapy.BackColor = System.Drawing.Color.Transparent
        Me.LblPapy.Font = New System.Drawing.Font("Monotype Corsiva", 20.0!, System.Drawing.FontStyle.Italic)
        Me.LblPapy.ForeColor = System.Drawing.Color.White
        Me.LblPapy.Location = New System.Drawing.Point(140, 464)
        Me.LblPapy.Name = "LblPapy"
        Me.LblPapy.Size = New System.Drawing.Size(281, 33)
        Me.LblPapy.TabIndex = 0
        Me.LblPapy.Text = "Réalisé par la Team de Gédéon"
        '
        'Timer1
        '
        '
        'LblFab
        '
        Me.LblFab.AutoSize = True
        Me.LblFab.BackColor = System.Drawing.Color.Transparent
        Me.LblFab.Font = New System.Drawing.Font("Monotype Corsiva", 12.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFab.ForeColor = System.Drawing.Color.White
        Me.LblFab.Location = New System.Drawing.Point(214, 684)
        Me.LblFab.Name = "LblFab"
        Me.LblFab.Size = New System.Drawing.Size(114, 20)
        Me.LblFab.TabIndex = 1
        Me.LblFab.Text = "Jean Dupont"
        '
        'PicLogo
        '
        Me.PicLogo.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicLogo.Image = CType(resources.GetObject("PicLogo.Image"), System.Drawing.Image)
        Me.PicLogo.Location = New System.Drawing.Point(218, 519)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(127, 115)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 2
        Me.PicLogo.TabStop = False
        '
        'LblBenjam
        '
        Me.LblBenjam.AutoSize = True
        Me.LblBenjam.BackColor = System.Drawing.Color.Transparent
        Me.LblBenjam.Font = New System.Drawing.Font("Monotype Corsiva", 12.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBenjam.ForeColor = System.Drawing.Color.White
        Me.LblBenjam.Location = New System.Drawing.Point(214, 730)
        Me.LblBenjam.Name = "LblBenjam"
        Me.LblBenjam.Size = New System.Drawing.Size(119, 20)
        Me.LblBenjam.TabIndex = 3
        Me.LblBenjam.Text = "Paul Martin"
        '
        'LblLeBon
        '
        Me.LblLeBon.AutoSize = True
        Me.LblLeBon.BackColor = System.Drawing.Color.Transparent
        Me.LblLeBon.Font = New System.Drawing.Font("Monotype Corsiva", 12.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLeBon.ForeColor = System.Drawing.Color.White
        Me.LblLeBon.Location = New System.Drawing.Point(214, 777)
        Me.LblLeBon.Name = "LblLeBon"
        Me.LblLeBon.Size = New System.Drawing.Size(131, 20)
        Me.LblLeBon.TabIndex = 4
        Me.LblLeBon.Text = "Luc Bernard"
        '
        'LblValdabex
        '
        Me.LblValdabex.AutoSize = True
        Me.LblValdabex.BackColor = System.Drawing.Color.Transparent
        Me.LblValdabex.Font = New System.Drawing.Font("Monotype Corsiva", 12.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValdabex.ForeColor = System.Drawing.Color.White
        Me.LblValdabex.Location = New System.Drawing.Point(214, 817)
        Me.LblValdabex.Name = "LblValdabex"
        Me.LblValdabex.Size = New System.Drawing.Size(83, 20)
        Me.LblValdabex.TabIndex = 5
        Me.LblValdabex.Text = "Marc Petit"
        '
        'Lbltut
        '
        Me.Lbltut.AutoSize = True
        Me.Lbltut.BackColor = System.Drawing.Color.Transparent
        Me.Lbltut.Font = New System.Drawing.Font("Monotype Corsiva", 12.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbltut.ForeColor = System.Drawing.Color.White
        Me.Lbltut.Location = New System.Drawing.Point(45, 905)
        Me.Lbltut.Name = "Lbltut"
        Me.Lbltut.Size = New System.Drawing.Size(467, 20)
        Me.Lbltut.TabIndex = 6
        Me.Lbltut.Text = "Projet réalisé dans le cadre du projet tutoré du DUT Informatique d'Amiens"
        '
        'BtnQuitter
        '
        Me.BtnQuitter.Location = New System.Drawing.Point(412, 380)
        Me.BtnQuitter.Name = "BtnQuitter"
        Me.BtnQuitter.Size = New System.Drawing.Size(98, 23)
        Me.BtnQuitter.TabIndex = 7
        Me.BtnQuitter.Text = "Quitter"
        Me.BtnQuitter.UseVisualStyleBackColor = True
        '
        'Btn_menu
        '
        Me.Btn_menu.Location = New System.Drawing.Point(22, 380)
        Me.Btn_menu.Name = "Btn_menu"
        Me.Btn_menu.Size = New System.Drawing.Size(98, 23)
        Me.Btn_menu.TabIndex = 8
        Me.Btn_menu.Text = "Menu"
        Me.Btn_menu.UseVisualStyleBackColor = True
        '
        'Credits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(539, 428)
        Me.Controls.Add(Me.Btn_menu)
        Me.Controls.Add(Me.BtnQuitter)
        Me.Controls.Add(Me.Lbltut)
        Me.Controls.Add(Me.LblValdabex)
        Me.Controls.Add(Me.LblLeBon)
        Me.Controls.Add(Me.LblBenjam)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.LblFab)
        Me.Controls.Add(Me.LblPapy)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Credits"
        Me.Text = "Credits"
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblPapy As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents LblFab As Label
    Friend WithEvents PicLogo As PictureBox
    Friend WithEvents LblBenjam As Label
    Friend WithEvents LblLeBon As Label
    Friend WithEvents LblValdabex As Label
    Friend WithEvents Lbltut As Label
    Friend WithEvents BtnQuitter As Button
    Friend WithEvents Btn_menu As Button
End Class
