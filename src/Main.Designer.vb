<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.cmdJouer = New System.Windows.Forms.Button()
        Me.lblBienvenue = New System.Windows.Forms.Label()
        Me.cmdQuitter = New System.Windows.Forms.Button()
        Me.cmdStop = New System.Windows.Forms.Button()
        Me.Btn_regle = New System.Windows.Forms.Button()
        Me.btn_credits = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdJouer
        '
        Me.cmdJouer.Location = New System.Drawing.Point(110, 204)
        Me.cmdJouer.Name = "cmdJouer"
        Me.cmdJouer.Size = New System.Drawing.Size(135, 23)
        Me.cmdJouer.TabIndex = 0
        Me.cmdJouer.Text = "Jouer"
        Me.cmdJouer.UseVisualStyleBackColor = True
        '
        'lblBienvenue
        '
        Me.lblBienvenue.AutoSize = True
        Me.lblBienvenue.BackColor = System.Drawing.Color.Transparent
        Me.lblBienvenue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBienvenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBienvenue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBienvenue.Location = New System.Drawing.Point(81, 107)
        Me.lblBienvenue.Name = "lblBienvenue"
        Me.lblBienvenue.Size = New System.Drawing.Size(317, 24)
        Me.lblBienvenue.TabIndex = 1
        Me.lblBienvenue.Text = "Bienvenue sur The Phantom Society"
        '
        'cmdQuitter
        '
        Me.cmdQuitter.Location = New System.Drawing.Point(288, 204)
        Me.cmdQuitter.Name = "cmdQuitter"
        Me.cmdQuitter.Size = New System.Drawing.Size(136, 23)
        Me.cmdQuitter.TabIndex = 2
        Me.cmdQuitter.Text = "Quitter"
        Me.cmdQuitter.UseVisualStyleBackColor = True
        '
        'cmdStop
        '
        Me.cmdStop.Location = New System.Drawing.Point(12, 403)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(115, 23)
        Me.cmdStop.TabIndex = 3
        Me.cmdStop.Text = "Stop la musique"
        Me.cmdStop.UseVisualStyleBackColor = True
        '
        'Btn_regle
        '
        Me.Btn_regle.Location = New System.Drawing.Point(192, 403)
        Me.Btn_regle.Name = "Btn_regle"
        Me.Btn_regle.Size = New System.Drawing.Size(135, 23)
        Me.Btn_regle.TabIndex = 4
        Me.Btn_regle.Text = "Règles"
        Me.Btn_regle.UseVisualStyleBackColor = True
        '
        'btn_credits
        '
        Me.btn_credits.Location = New System.Drawing.Point(379, 403)
        Me.btn_credits.Name = "btn_credits"
        Me.btn_credits.Size = New System.Drawing.Size(135, 23)
        Me.btn_credits.TabIndex = 5
        Me.btn_credits.Text = "Crédits"
        Me.btn_credits.UseVisualStyleBackColor = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(539, 428)
        Me.Controls.Add(Me.btn_credits)
        Me.Controls.Add(Me.Btn_regle)
        Me.Controls.Add(Me.cmdStop)
        Me.Controls.Add(Me.cmdQuitter)
        Me.Controls.Add(Me.cmdJouer)
        Me.Controls.Add(Me.lblBienvenue)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main"
        Me.Text = "Menu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cmdJouer As System.Windows.Forms.Button
    Friend WithEvents lblBienvenue As System.Windows.Forms.Label
    Friend WithEvents cmdQuitter As System.Windows.Forms.Button
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents Btn_regle As Button
    Friend WithEvents btn_credits As Button
End Class
