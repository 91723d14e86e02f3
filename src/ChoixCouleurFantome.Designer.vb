<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChoixCouleurFantome
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChoixCouleurFantome))
        Me.Lbl_titre = New System.Windows.Forms.Label()
        Me.Pic_Case1 = New System.Windows.Forms.PictureBox()
        Me.Pic_Case2 = New System.Windows.Forms.PictureBox()
        Me.Pic_Case3 = New System.Windows.Forms.PictureBox()
        Me.Pic_Case4 = New System.Windows.Forms.PictureBox()
        Me.Pic_CouleurV = New System.Windows.Forms.PictureBox()
        Me.Pic_CouleurB = New System.Windows.Forms.PictureBox()
        Me.Pic_CouleurR = New System.Windows.Forms.PictureBox()
        Me.Pic_CouleurG = New System.Windows.Forms.PictureBox()
        Me.Lbl_Joueur1 = New System.Windows.Forms.Label()
        Me.Lbl_Joueur2 = New System.Windows.Forms.Label()
        Me.Lbl_Joueur3 = New System.Windows.Forms.Label()
        Me.Lbl_Joueur4 = New System.Windows.Forms.Label()
        Me.cmd_Valider = New System.Windows.Forms.Button()
        Me.Lbl_erreur = New System.Windows.Forms.Label()
        Me.lbl_f1 = New System.Windows.Forms.Label()
        Me.lbl_f2 = New System.Windows.Forms.Label()
        Me.lbl_f3 = New System.Windows.Forms.Label()
        Me.lbl_f4 = New System.Windows.Forms.Label()
        CType(Me.Pic_Case1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Case2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Case3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Case4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_CouleurV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_CouleurB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_CouleurR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_CouleurG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_titre
        '
        Me.Lbl_titre.AutoSize = True
        Me.Lbl_titre.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.Lbl_titre.ForeColor = System.Drawing.Color.White
        Me.Lbl_titre.Location = New System.Drawing.Point(166, 22)
        Me.Lbl_titre.Name = "Lbl_titre"
        Me.Lbl_titre.Size = New System.Drawing.Size(236, 25)
        Me.Lbl_titre.TabIndex = 0
        Me.Lbl_titre.Text = "Choisissez votre couleur !"
        '
        'Pic_Case1
        '
        Me.Pic_Case1.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Case1.Location = New System.Drawing.Point(34, 154)
        Me.Pic_Case1.Name = "Pic_Case1"
        Me.Pic_Case1.Size = New System.Drawing.Size(60, 57)
        Me.Pic_Case1.TabIndex = 1
        Me.Pic_Case1.TabStop = False
        '
        'Pic_Case2
        '
        Me.Pic_Case2.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Case2.Location = New System.Drawing.Point(162, 154)
        Me.Pic_Case2.Name = "Pic_Case2"
        Me.Pic_Case2.Size = New System.Drawing.Size(60, 57)
        Me.Pic_Case2.TabIndex = 2
        Me.Pic_Case2.TabStop = False
        '
        'Pic_Case3
        '
        Me.Pic_Case3.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Case3.Location = New System.Drawing.Point(297, 154)
        Me.Pic_Case3.Name = "Pic_Case3"
        Me.Pic_Case3.Size = New System.Drawing.Size(60, 57)
        Me.Pic_Case3.TabIndex = 3
        Me.Pic_Case3.TabStop = False
        '
        'Pic_Case4
        '
        Me.Pic_Case4.BackColor = System.Drawing.SystemColors.Control
        Me.Pic_Case4.Location = New System.Drawing.Point(436, 154)
        Me.Pic_Case4.Name = "Pic_Case4"
        Me.Pic_Case4.Size = New System.Drawing.Size(60, 57)
        Me.Pic_Case4.TabIndex = 4
        Me.Pic_Case4.TabStop = False
        '
        'Pic_CouleurV
        '
        Me.Pic_CouleurV.BackColor = System.Drawing.Color.SeaGreen
        Me.Pic_CouleurV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_CouleurV.Location = New System.Drawing.Point(297, 278)
        Me.Pic_CouleurV.Name = "Pic_CouleurV"
        Me.Pic_CouleurV.Size = New System.Drawing.Size(60, 57)
        Me.Pic_CouleurV.TabIndex = 6
        Me.Pic_CouleurV.TabStop = False
        Me.Pic_CouleurV.UseWaitCursor = True
        '
        'Pic_CouleurB
        '
        Me.Pic_CouleurB.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Pic_CouleurB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_CouleurB.Location = New System.Drawing.Point(436, 278)
        Me.Pic_CouleurB.Name = "Pic_CouleurB"
        Me.Pic_CouleurB.Size = New System.Drawing.Size(60, 57)
        Me.Pic_CouleurB.TabIndex = 7
        Me.Pic_CouleurB.TabStop = False
        '
        'Pic_CouleurR
        '
        Me.Pic_CouleurR.BackColor = System.Drawing.Color.Firebrick
        Me.Pic_CouleurR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_CouleurR.Location = New System.Drawing.Point(162, 278)
        Me.Pic_CouleurR.Name = "Pic_CouleurR"
        Me.Pic_CouleurR.Size = New System.Drawing.Size(60, 57)
        Me.Pic_CouleurR.TabIndex = 8
        Me.Pic_CouleurR.TabStop = False
        '
        'Pic_CouleurG
        '
        Me.Pic_CouleurG.BackColor = System.Drawing.Color.DarkGray
        Me.Pic_CouleurG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_CouleurG.Location = New System.Drawing.Point(34, 278)
        Me.Pic_CouleurG.Name = "Pic_CouleurG"
        Me.Pic_CouleurG.Size = New System.Drawing.Size(60, 57)
        Me.Pic_CouleurG.TabIndex = 9
        Me.Pic_CouleurG.TabStop = False
        '
        'Lbl_Joueur1
        '
        Me.Lbl_Joueur1.AutoSize = True
        Me.Lbl_Joueur1.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Joueur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Joueur1.ForeColor = System.Drawing.Color.White
        Me.Lbl_Joueur1.Location = New System.Drawing.Point(38, 114)
        Me.Lbl_Joueur1.Name = "Lbl_Joueur1"
        Me.Lbl_Joueur1.Size = New System.Drawing.Size(56, 15)
        Me.Lbl_Joueur1.TabIndex = 10
        Me.Lbl_Joueur1.Text = "Fantome"
        '
        'Lbl_Joueur2
        '
        Me.Lbl_Joueur2.AutoSize = True
        Me.Lbl_Joueur2.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Joueur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Joueur2.ForeColor = System.Drawing.Color.White
        Me.Lbl_Joueur2.Location = New System.Drawing.Point(166, 114)
        Me.Lbl_Joueur2.Name = "Lbl_Joueur2"
        Me.Lbl_Joueur2.Size = New System.Drawing.Size(56, 15)
        Me.Lbl_Joueur2.TabIndex = 11
        Me.Lbl_Joueur2.Text = "Fantome"
        '
        'Lbl_Joueur3
        '
        Me.Lbl_Joueur3.AutoSize = True
        Me.Lbl_Joueur3.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Joueur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Joueur3.ForeColor = System.Drawing.Color.White
        Me.Lbl_Joueur3.Location = New System.Drawing.Point(301, 114)
        Me.Lbl_Joueur3.Name = "Lbl_Joueur3"
        Me.Lbl_Joueur3.Size = New System.Drawing.Size(56, 15)
        Me.Lbl_Joueur3.TabIndex = 12
        Me.Lbl_Joueur3.Text = "Fantome"
        '
        'Lbl_Joueur4
        '
        Me.Lbl_Joueur4.AutoSize = True
        Me.Lbl_Joueur4.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Joueur4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Joueur4.ForeColor = System.Drawing.Color.White
        Me.Lbl_Joueur4.Location = New System.Drawing.Point(440, 114)
        Me.Lbl_Joueur4.Name = "Lbl_Joueur4"
        Me.Lbl_Joueur4.Size = New System.Drawing.Size(56, 15)
        Me.Lbl_Joueur4.TabIndex = 13
        Me.Lbl_Joueur4.Text = "Fantome"
        '
        'cmd_Valider
        '
        Me.cmd_Valider.Location = New System.Drawing.Point(171, 393)
        Me.cmd_Valider.Name = "cmd_Valider"
        Me.cmd_Valider.Size = New System.Drawing.Size(231, 23)
        Me.cmd_Valider.TabIndex = 14
        Me.cmd_Valider.Text = "Valider"
        Me.cmd_Valider.UseVisualStyleBackColor = True
        '
        'Lbl_erreur
        '
        Me.Lbl_erreur.AutoSize = True
        Me.Lbl_erreur.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_erreur.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Lbl_erreur.ForeColor = System.Drawing.Color.Red
        Me.Lbl_erreur.Location = New System.Drawing.Point(160, 74)
        Me.Lbl_erreur.Name = "Lbl_erreur"
        Me.Lbl_erreur.Size = New System.Drawing.Size(242, 20)
        Me.Lbl_erreur.TabIndex = 15
        Me.Lbl_erreur.Text = "Veuillez sélectionner les couleurs"
        '
        'lbl_f1
        '
        Me.lbl_f1.AutoSize = True
        Me.lbl_f1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_f1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_f1.ForeColor = System.Drawing.SystemColors.Control
        Me.lbl_f1.Location = New System.Drawing.Point(38, 136)
        Me.lbl_f1.Name = "lbl_f1"
        Me.lbl_f1.Size = New System.Drawing.Size(49, 15)
        Me.lbl_f1.TabIndex = 16
        Me.lbl_f1.Text = "joueur2"
        '
        'lbl_f2
        '
        Me.lbl_f2.AutoSize = True
        Me.lbl_f2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_f2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_f2.ForeColor = System.Drawing.SystemColors.Control
        Me.lbl_f2.Location = New System.Drawing.Point(168, 136)
        Me.lbl_f2.Name = "lbl_f2"
        Me.lbl_f2.Size = New System.Drawing.Size(49, 15)
        Me.lbl_f2.TabIndex = 17
        Me.lbl_f2.Text = "joueur2"
        '
        'lbl_f3
        '
        Me.lbl_f3.AutoSize = True
        Me.lbl_f3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_f3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_f3.ForeColor = System.Drawing.SystemColors.Control
        Me.lbl_f3.Location = New System.Drawing.Point(301, 136)
        Me.lbl_f3.Name = "lbl_f3"
        Me.lbl_f3.Size = New System.Drawing.Size(49, 15)
        Me.lbl_f3.TabIndex = 18
        Me.lbl_f3.Text = "joueur2"
        '
        'lbl_f4
        '
        Me.lbl_f4.AutoSize = True
        Me.lbl_f4.BackColor = System.Drawing.Color.Transparent
        Me.lbl_f4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_f4.ForeColor = System.Drawing.SystemColors.Control
        Me.lbl_f4.Location = New System.Drawing.Point(440, 136)
        Me.lbl_f4.Name = "lbl_f4"
        Me.lbl_f4.Size = New System.Drawing.Size(49, 15)
        Me.lbl_f4.TabIndex = 19
        Me.lbl_f4.Text = "joueur2"
        '
        'ChoixCouleurFantome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(539, 428)
        Me.Controls.Add(Me.lbl_f4)
        Me.Controls.Add(Me.lbl_f3)
        Me.Controls.Add(Me.lbl_f2)
        Me.Controls.Add(Me.lbl_f1)
        Me.Controls.Add(Me.Lbl_erreur)
        Me.Controls.Add(Me.cmd_Valider)
        Me.Controls.Add(Me.Lbl_Joueur4)
        Me.Controls.Add(Me.Lbl_Joueur3)
        Me.Controls.Add(Me.Lbl_Joueur2)
        Me.Controls.Add(Me.Lbl_Joueur1)
        Me.Controls.Add(Me.Pic_CouleurG)
        Me.Controls.Add(Me.Pic_CouleurR)
        Me.Controls.Add(Me.Pic_CouleurB)
        Me.Controls.Add(Me.Pic_CouleurV)
        Me.Controls.Add(Me.Pic_Case4)
        Me.Controls.Add(Me.Pic_Case3)
        Me.Controls.Add(Me.Pic_Case2)
        Me.Controls.Add(Me.Pic_Case1)
        Me.Controls.Add(Me.Lbl_titre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChoixCouleurFantome"
        Me.Text = "Choix des couleurs Fantôme"
        CType(Me.Pic_Case1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Case2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Case3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Case4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_CouleurV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_CouleurB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_CouleurR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_CouleurG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_titre As Label
    Friend WithEvents Pic_Case1 As PictureBox
    Friend WithEvents Pic_Case2 As PictureBox
    Friend WithEvents Pic_Case3 As PictureBox
    Friend WithEvents Pic_Case4 As PictureBox
    Friend WithEvents Pic_CouleurV As PictureBox
    Friend WithEvents Pic_CouleurB As PictureBox
    Friend WithEvents Pic_CouleurR As PictureBox
    Friend WithEvents Pic_CouleurG As PictureBox
    Friend WithEvents Lbl_Joueur1 As Label
    Friend WithEvents Lbl_Joueur2 As Label
    Friend WithEvents Lbl_Joueur3 As Label
    Friend WithEvents Lbl_Joueur4 As Label
    Friend WithEvents cmd_Valider As Button
    Friend WithEvents Lbl_erreur As Label
    Friend WithEvents lbl_f1 As Label
    Friend WithEvents lbl_f2 As Label
    Friend WithEvents lbl_f3 As Label
    Friend WithEvents lbl_f4 As Label
End Class
