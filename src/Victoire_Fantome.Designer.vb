<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Victoire_Fantome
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Victoire_Fantome))
        Me.Pic_trophée = New System.Windows.Forms.PictureBox()
        Me.Pic_Victoire = New System.Windows.Forms.PictureBox()
        Me.Lbl_win = New System.Windows.Forms.Label()
        Me.Pic_team = New System.Windows.Forms.PictureBox()
        Me.Btn_quitter = New System.Windows.Forms.Button()
        Me.BtnMenu = New System.Windows.Forms.Button()
        CType(Me.Pic_trophée, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Victoire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_team, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pic_trophée
        '
        Me.Pic_trophée.BackColor = System.Drawing.Color.Transparent
        Me.Pic_trophée.Image = CType(resources.GetObject("Pic_trophée.Image"), System.Drawing.Image)
        Me.Pic_trophée.Location = New System.Drawing.Point(133, 156)
        Me.Pic_trophée.Name = "Pic_trophée"
        Me.Pic_trophée.Size = New System.Drawing.Size(266, 245)
        Me.Pic_trophée.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_trophée.TabIndex = 5
        Me.Pic_trophée.TabStop = False
        '
        'Pic_Victoire
        '
        Me.Pic_Victoire.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Victoire.Image = CType(resources.GetObject("Pic_Victoire.Image"), System.Drawing.Image)
        Me.Pic_Victoire.Location = New System.Drawing.Point(100, -20)
        Me.Pic_Victoire.Name = "Pic_Victoire"
        Me.Pic_Victoire.Size = New System.Drawing.Size(356, 133)
        Me.Pic_Victoire.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Victoire.TabIndex = 6
        Me.Pic_Victoire.TabStop = False
        '
        'Lbl_win
        '
        Me.Lbl_win.AutoSize = True
        Me.Lbl_win.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_win.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.Lbl_win.ForeColor = System.Drawing.Color.Lime
        Me.Lbl_win.Location = New System.Drawing.Point(154, 128)
        Me.Lbl_win.Name = "Lbl_win"
        Me.Lbl_win.Size = New System.Drawing.Size(228, 25)
        Me.Lbl_win.TabIndex = 7
        Me.Lbl_win.Text = "Les Fantômes ont gagné"
        '
        'Pic_team
        '
        Me.Pic_team.BackColor = System.Drawing.Color.Transparent
        Me.Pic_team.Image = CType(resources.GetObject("Pic_team.Image"), System.Drawing.Image)
        Me.Pic_team.Location = New System.Drawing.Point(405, 318)
        Me.Pic_team.Name = "Pic_team"
        Me.Pic_team.Size = New System.Drawing.Size(128, 110)
        Me.Pic_team.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_team.TabIndex = 8
        Me.Pic_team.TabStop = False
        '
        'Btn_quitter
        '
        Me.Btn_quitter.Location = New System.Drawing.Point(275, 405)
        Me.Btn_quitter.Name = "Btn_quitter"
        Me.Btn_quitter.Size = New System.Drawing.Size(124, 23)
        Me.Btn_quitter.TabIndex = 9
        Me.Btn_quitter.Text = "Quitter"
        Me.Btn_quitter.UseVisualStyleBackColor = True
        '
        'BtnMenu
        '
        Me.BtnMenu.Location = New System.Drawing.Point(133, 405)
        Me.BtnMenu.Name = "BtnMenu"
        Me.BtnMenu.Size = New System.Drawing.Size(136, 23)
        Me.BtnMenu.TabIndex = 10
        Me.BtnMenu.Text = "Menu"
        Me.BtnMenu.UseVisualStyleBackColor = True
        '
        'Victoire_Fantome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(539, 428)
        Me.Controls.Add(Me.BtnMenu)
        Me.Controls.Add(Me.Btn_quitter)
        Me.Controls.Add(Me.Pic_team)
        Me.Controls.Add(Me.Lbl_win)
        Me.Controls.Add(Me.Pic_Victoire)
        Me.Controls.Add(Me.Pic_trophée)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Victoire_Fantome"
        Me.Text = "Victoire_Fantôme"
        CType(Me.Pic_trophée, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Victoire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_team, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pic_trophée As PictureBox
    Friend WithEvents Pic_Victoire As PictureBox
    Friend WithEvents Lbl_win As Label
    Friend WithEvents Pic_team As PictureBox
    Friend WithEvents Btn_quitter As Button
    Friend WithEvents BtnMenu As Button
End Class
