<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChoixNbJ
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChoixNbJ))
        Me.lblNbJ = New System.Windows.Forms.Label()
        Me.cmdRetour = New System.Windows.Forms.Button()
        Me.cmdValider = New System.Windows.Forms.Button()
        Me.pnlChoixNbJ = New System.Windows.Forms.Panel()
        Me.opt4J = New System.Windows.Forms.RadioButton()
        Me.opt3J = New System.Windows.Forms.RadioButton()
        Me.opt2J = New System.Windows.Forms.RadioButton()
        Me.pnlChoixNbJ.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNbJ
        '
        Me.lblNbJ.AutoSize = True
        Me.lblNbJ.BackColor = System.Drawing.Color.Transparent
        Me.lblNbJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNbJ.ForeColor = System.Drawing.Color.White
        Me.lblNbJ.Location = New System.Drawing.Point(157, 60)
        Me.lblNbJ.Name = "lblNbJ"
        Me.lblNbJ.Size = New System.Drawing.Size(217, 24)
        Me.lblNbJ.TabIndex = 0
        Me.lblNbJ.Text = "Combien de joueurs ?"
        '
        'cmdRetour
        '
        Me.cmdRetour.Location = New System.Drawing.Point(147, 288)
        Me.cmdRetour.Name = "cmdRetour"
        Me.cmdRetour.Size = New System.Drawing.Size(254, 23)
        Me.cmdRetour.TabIndex = 2
        Me.cmdRetour.Text = "Retour"
        Me.cmdRetour.UseVisualStyleBackColor = True
        '
        'cmdValider
        '
        Me.cmdValider.Location = New System.Drawing.Point(147, 259)
        Me.cmdValider.Name = "cmdValider"
        Me.cmdValider.Size = New System.Drawing.Size(254, 23)
        Me.cmdValider.TabIndex = 1
        Me.cmdValider.Text = "Valider"
        Me.cmdValider.UseVisualStyleBackColor = True
        '
        'pnlChoixNbJ
        '
        Me.pnlChoixNbJ.BackColor = System.Drawing.Color.Transparent
        Me.pnlChoixNbJ.BackgroundImage = CType(resources.GetObject("pnlChoixNbJ.BackgroundImage"), System.Drawing.Image)
        Me.pnlChoixNbJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlChoixNbJ.Controls.Add(Me.opt4J)
        Me.pnlChoixNbJ.Controls.Add(Me.opt3J)
        Me.pnlChoixNbJ.Controls.Add(Me.opt2J)
        Me.pnlChoixNbJ.Location = New System.Drawing.Point(137, 87)
        Me.pnlChoixNbJ.Name = "pnlChoixNbJ"
        Me.pnlChoixNbJ.Size = New System.Drawing.Size(273, 140)
        Me.pnlChoixNbJ.TabIndex = 3
        '
        'opt4J
        '
        Me.opt4J.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt4J.Location = New System.Drawing.Point(8, 109)
        Me.opt4J.Name = "opt4J"
        Me.opt4J.Size = New System.Drawing.Size(254, 24)
        Me.opt4J.TabIndex = 2
        Me.opt4J.Text = "4 joueurs"
        Me.opt4J.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt4J.UseVisualStyleBackColor = True
        '
        'opt3J
        '
        Me.opt3J.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt3J.Location = New System.Drawing.Point(8, 59)
        Me.opt3J.Name = "opt3J"
        Me.opt3J.Size = New System.Drawing.Size(254, 24)
        Me.opt3J.TabIndex = 1
        Me.opt3J.Text = "3 joueurs"
        Me.opt3J.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt3J.UseVisualStyleBackColor = True
        '
        'opt2J
        '
        Me.opt2J.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt2J.Checked = True
        Me.opt2J.Location = New System.Drawing.Point(8, 3)
        Me.opt2J.Name = "opt2J"
        Me.opt2J.Size = New System.Drawing.Size(254, 24)
        Me.opt2J.TabIndex = 0
        Me.opt2J.TabStop = True
        Me.opt2J.Text = "2 joueurs"
        Me.opt2J.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt2J.UseVisualStyleBackColor = True
        '
        'ChoixNbJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(539, 428)
        Me.Controls.Add(Me.pnlChoixNbJ)
        Me.Controls.Add(Me.cmdValider)
        Me.Controls.Add(Me.cmdRetour)
        Me.Controls.Add(Me.lblNbJ)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChoixNbJ"
        Me.Text = "Mode de jeu"
        Me.pnlChoixNbJ.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNbJ As Label
    Friend WithEvents cmdRetour As Button
    Friend WithEvents cmdValider As Button
    Friend WithEvents pnlChoixNbJ As Panel
    Friend WithEvents opt4J As RadioButton
    Friend WithEvents opt3J As RadioButton
    Friend WithEvents opt2J As RadioButton
End Class
