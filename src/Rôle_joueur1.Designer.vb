<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rôle_joueur1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rôle_joueur1))
        Me.cmdMenu = New System.Windows.Forms.Button()
        Me.pnlChoixRole = New System.Windows.Forms.Panel()
        Me.lbl_erreur = New System.Windows.Forms.Label()
        Me.lblJoueur1 = New System.Windows.Forms.Label()
        Me.optFantome = New System.Windows.Forms.RadioButton()
        Me.optChasseur = New System.Windows.Forms.RadioButton()
        Me.cmdValider = New System.Windows.Forms.Button()
        Me.pnlChoixRole.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdMenu
        '
        Me.cmdMenu.Location = New System.Drawing.Point(143, 324)
        Me.cmdMenu.Name = "cmdMenu"
        Me.cmdMenu.Size = New System.Drawing.Size(260, 23)
        Me.cmdMenu.TabIndex = 0
        Me.cmdMenu.Text = "Menu"
        Me.cmdMenu.UseVisualStyleBackColor = True
        '
        'pnlChoixRole
        '
        Me.pnlChoixRole.AutoSize = True
        Me.pnlChoixRole.BackColor = System.Drawing.Color.Transparent
        Me.pnlChoixRole.BackgroundImage = CType(resources.GetObject("pnlChoixRole.BackgroundImage"), System.Drawing.Image)
        Me.pnlChoixRole.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlChoixRole.Controls.Add(Me.lbl_erreur)
        Me.pnlChoixRole.Controls.Add(Me.lblJoueur1)
        Me.pnlChoixRole.Controls.Add(Me.optFantome)
        Me.pnlChoixRole.Controls.Add(Me.optChasseur)
        Me.pnlChoixRole.Location = New System.Drawing.Point(131, 80)
        Me.pnlChoixRole.Name = "pnlChoixRole"
        Me.pnlChoixRole.Size = New System.Drawing.Size(282, 191)
        Me.pnlChoixRole.TabIndex = 1
        '
        'lbl_erreur
        '
        Me.lbl_erreur.AutoSize = True
        Me.lbl_erreur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_erreur.ForeColor = System.Drawing.Color.Red
        Me.lbl_erreur.Location = New System.Drawing.Point(60, 27)
        Me.lbl_erreur.Name = "lbl_erreur"
        Me.lbl_erreur.Size = New System.Drawing.Size(172, 16)
        Me.lbl_erreur.TabIndex = 3
        Me.lbl_erreur.Text = "veuillez selectionner un role"
        '
        'lblJoueur1
        '
        Me.lblJoueur1.AutoSize = True
        Me.lblJoueur1.BackColor = System.Drawing.Color.Transparent
        Me.lblJoueur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJoueur1.ForeColor = System.Drawing.Color.White
        Me.lblJoueur1.Location = New System.Drawing.Point(100, 9)
        Me.lblJoueur1.Name = "lblJoueur1"
        Me.lblJoueur1.Size = New System.Drawing.Size(79, 18)
        Me.lblJoueur1.TabIndex = 2
        Me.lblJoueur1.Text = "Joueur 1:"
        '
        'optFantome
        '
        Me.optFantome.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFantome.Location = New System.Drawing.Point(12, 121)
        Me.optFantome.Name = "optFantome"
        Me.optFantome.Size = New System.Drawing.Size(260, 24)
        Me.optFantome.TabIndex = 1
        Me.optFantome.Text = "Fantôme"
        Me.optFantome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFantome.UseVisualStyleBackColor = True
        '
        'optChasseur
        '
        Me.optChasseur.Appearance = System.Windows.Forms.Appearance.Button
        Me.optChasseur.Checked = True
        Me.optChasseur.Location = New System.Drawing.Point(12, 61)
        Me.optChasseur.Name = "optChasseur"
        Me.optChasseur.Size = New System.Drawing.Size(260, 24)
        Me.optChasseur.TabIndex = 0
        Me.optChasseur.TabStop = True
        Me.optChasseur.Text = "Chasseur"
        Me.optChasseur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optChasseur.UseVisualStyleBackColor = True
        '
        'cmdValider
        '
        Me.cmdValider.Location = New System.Drawing.Point(143, 295)
        Me.cmdValider.Name = "cmdValider"
        Me.cmdValider.Size = New System.Drawing.Size(260, 23)
        Me.cmdValider.TabIndex = 0
        Me.cmdValider.Text = "Valider"
        Me.cmdValider.UseVisualStyleBackColor = True
        '
        'Rôle_joueur1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(539, 428)
        Me.Controls.Add(Me.cmdValider)
        Me.Controls.Add(Me.pnlChoixRole)
        Me.Controls.Add(Me.cmdMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Rôle_joueur1"
        Me.Text = "Rôle du joueur 1"
        Me.pnlChoixRole.ResumeLayout(False)
        Me.pnlChoixRole.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdMenu As Button
    Friend WithEvents pnlChoixRole As Panel
    Friend WithEvents optFantome As RadioButton
    Friend WithEvents optChasseur As RadioButton
    Friend WithEvents cmdValider As Button
    Friend WithEvents lblJoueur1 As Label
    Friend WithEvents lbl_erreur As Label
End Class
