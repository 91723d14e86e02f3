<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlateauTuilesDetruites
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlateauTuilesDetruites))
        Me.pnlTuilesGauche = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.lbl_joueur = New System.Windows.Forms.Label()
        Me.lbl_consigne = New System.Windows.Forms.Label()
        Me.lbl_textScore = New System.Windows.Forms.Label()
        Me.lbl_score = New System.Windows.Forms.Label()
        Me.lbl_fantomeTrouverText = New System.Windows.Forms.Label()
        Me.lbl_FantomeTrouvé = New System.Windows.Forms.Label()
        Me.picFantomeBlanc = New System.Windows.Forms.PictureBox()
        Me.picFantomeVert = New System.Windows.Forms.PictureBox()
        Me.picFantomeBleu = New System.Windows.Forms.PictureBox()
        Me.picFantomeRouge = New System.Windows.Forms.PictureBox()
        Me.lbl_FaTrouver = New System.Windows.Forms.Label()
        Me.pnlTuilesGauche.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFantomeBlanc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFantomeVert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFantomeBleu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFantomeRouge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTuilesGauche
        '
        Me.pnlTuilesGauche.BackColor = System.Drawing.Color.Transparent
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox1)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox5)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox8)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox2)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox4)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox3)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox12)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox11)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox10)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox9)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox7)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox6)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox18)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox17)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox16)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox15)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox14)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox13)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox24)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox23)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox22)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox21)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox20)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox19)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox30)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox29)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox28)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox27)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox26)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox25)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox36)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox35)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox34)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox33)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox32)
        Me.pnlTuilesGauche.Controls.Add(Me.PictureBox31)
        Me.pnlTuilesGauche.Location = New System.Drawing.Point(42, 63)
        Me.pnlTuilesGauche.Name = "pnlTuilesGauche"
        Me.pnlTuilesGauche.Size = New System.Drawing.Size(393, 356)
        Me.pnlTuilesGauche.TabIndex = 80
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(37, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Tag = "00"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(212, 17)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 8
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Tag = "03"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Location = New System.Drawing.Point(153, 17)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Tag = "02"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(95, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Tag = "01"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Location = New System.Drawing.Point(270, 17)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Tag = "04"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(328, 17)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 10
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = "05"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Location = New System.Drawing.Point(37, 77)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 11
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Tag = "10"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Location = New System.Drawing.Point(95, 77)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 12
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Tag = "11"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Location = New System.Drawing.Point(153, 77)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 13
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Tag = "12"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Location = New System.Drawing.Point(212, 77)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 14
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Tag = "13"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Location = New System.Drawing.Point(270, 77)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 15
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Tag = "14"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Location = New System.Drawing.Point(328, 77)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 16
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Tag = "15"
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.Location = New System.Drawing.Point(37, 136)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 17
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Tag = "20"
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.Location = New System.Drawing.Point(95, 136)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 18
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Tag = "21"
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.Location = New System.Drawing.Point(153, 136)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 19
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Tag = "22"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Location = New System.Drawing.Point(212, 136)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 20
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Tag = "23"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Location = New System.Drawing.Point(270, 136)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 21
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Tag = "24"
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Location = New System.Drawing.Point(328, 136)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 22
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Tag = "25"
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox24.Location = New System.Drawing.Point(37, 195)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 23
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.Tag = "30"
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox23.Location = New System.Drawing.Point(95, 195)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 24
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Tag = "31"
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox22.Location = New System.Drawing.Point(153, 195)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 25
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Tag = "32"
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox21.Location = New System.Drawing.Point(212, 195)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 26
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Tag = "33"
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.Location = New System.Drawing.Point(270, 195)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 27
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Tag = "34"
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.Location = New System.Drawing.Point(328, 195)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 28
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Tag = "35"
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox30.Location = New System.Drawing.Point(37, 255)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 29
        Me.PictureBox30.TabStop = False
        Me.PictureBox30.Tag = "40"
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox29.Location = New System.Drawing.Point(95, 255)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 30
        Me.PictureBox29.TabStop = False
        Me.PictureBox29.Tag = "41"
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox28.Location = New System.Drawing.Point(153, 255)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 31
        Me.PictureBox28.TabStop = False
        Me.PictureBox28.Tag = "42"
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox27.Location = New System.Drawing.Point(212, 255)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 32
        Me.PictureBox27.TabStop = False
        Me.PictureBox27.Tag = "43"
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox26.Location = New System.Drawing.Point(270, 255)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 33
        Me.PictureBox26.TabStop = False
        Me.PictureBox26.Tag = "44"
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox25.Location = New System.Drawing.Point(328, 255)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 34
        Me.PictureBox25.TabStop = False
        Me.PictureBox25.Tag = "45"
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox36.Location = New System.Drawing.Point(37, 310)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 35
        Me.PictureBox36.TabStop = False
        Me.PictureBox36.Tag = "50"
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox35.Location = New System.Drawing.Point(95, 310)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 36
        Me.PictureBox35.TabStop = False
        Me.PictureBox35.Tag = "51"
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox34.Location = New System.Drawing.Point(153, 310)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 37
        Me.PictureBox34.TabStop = False
        Me.PictureBox34.Tag = "52"
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox33.Location = New System.Drawing.Point(212, 310)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 38
        Me.PictureBox33.TabStop = False
        Me.PictureBox33.Tag = "53"
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox32.Location = New System.Drawing.Point(270, 310)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabIndex = 39
        Me.PictureBox32.TabStop = False
        Me.PictureBox32.Tag = "54"
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox31.Location = New System.Drawing.Point(328, 310)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(47, 45)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 40
        Me.PictureBox31.TabStop = False
        Me.PictureBox31.Tag = "55"
        '
        'lbl_joueur
        '
        Me.lbl_joueur.AutoSize = True
        Me.lbl_joueur.BackColor = System.Drawing.Color.Transparent
        Me.lbl_joueur.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_joueur.ForeColor = System.Drawing.Color.White
        Me.lbl_joueur.Location = New System.Drawing.Point(222, 21)
        Me.lbl_joueur.Name = "lbl_joueur"
        Me.lbl_joueur.Size = New System.Drawing.Size(62, 20)
        Me.lbl_joueur.TabIndex = 81
        Me.lbl_joueur.Text = "joueur1"
        '
        'lbl_consigne
        '
        Me.lbl_consigne.AutoSize = True
        Me.lbl_consigne.BackColor = System.Drawing.Color.Transparent
        Me.lbl_consigne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_consigne.ForeColor = System.Drawing.Color.White
        Me.lbl_consigne.Location = New System.Drawing.Point(165, 44)
        Me.lbl_consigne.Name = "lbl_consigne"
        Me.lbl_consigne.Size = New System.Drawing.Size(185, 16)
        Me.lbl_consigne.TabIndex = 82
        Me.lbl_consigne.Text = "Sélectionnez la tuile à détruire"
        '
        'lbl_textScore
        '
        Me.lbl_textScore.AutoSize = True
        Me.lbl_textScore.BackColor = System.Drawing.Color.Transparent
        Me.lbl_textScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_textScore.ForeColor = System.Drawing.Color.White
        Me.lbl_textScore.Location = New System.Drawing.Point(580, 32)
        Me.lbl_textScore.Name = "lbl_textScore"
        Me.lbl_textScore.Size = New System.Drawing.Size(59, 20)
        Me.lbl_textScore.TabIndex = 83
        Me.lbl_textScore.Text = "Score :"
        '
        'lbl_score
        '
        Me.lbl_score.AutoSize = True
        Me.lbl_score.BackColor = System.Drawing.Color.Transparent
        Me.lbl_score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_score.ForeColor = System.Drawing.Color.White
        Me.lbl_score.Location = New System.Drawing.Point(744, 32)
        Me.lbl_score.Name = "lbl_score"
        Me.lbl_score.Size = New System.Drawing.Size(18, 20)
        Me.lbl_score.TabIndex = 84
        Me.lbl_score.Text = "0"
        '
        'lbl_fantomeTrouverText
        '
        Me.lbl_fantomeTrouverText.AutoSize = True
        Me.lbl_fantomeTrouverText.BackColor = System.Drawing.Color.Transparent
        Me.lbl_fantomeTrouverText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_fantomeTrouverText.ForeColor = System.Drawing.Color.White
        Me.lbl_fantomeTrouverText.Location = New System.Drawing.Point(580, 105)
        Me.lbl_fantomeTrouverText.Name = "lbl_fantomeTrouverText"
        Me.lbl_fantomeTrouverText.Size = New System.Drawing.Size(145, 20)
        Me.lbl_fantomeTrouverText.TabIndex = 85
        Me.lbl_fantomeTrouverText.Text = "Fantômes trouvés :"
        '
        'lbl_FantomeTrouvé
        '
        Me.lbl_FantomeTrouvé.AutoSize = True
        Me.lbl_FantomeTrouvé.BackColor = System.Drawing.Color.Transparent
        Me.lbl_FantomeTrouvé.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FantomeTrouvé.ForeColor = System.Drawing.Color.White
        Me.lbl_FantomeTrouvé.Location = New System.Drawing.Point(744, 105)
        Me.lbl_FantomeTrouvé.Name = "lbl_FantomeTrouvé"
        Me.lbl_FantomeTrouvé.Size = New System.Drawing.Size(18, 20)
        Me.lbl_FantomeTrouvé.TabIndex = 86
        Me.lbl_FantomeTrouvé.Text = "0"
        '
        'picFantomeBlanc
        '
        Me.picFantomeBlanc.BackColor = System.Drawing.Color.Transparent
        Me.picFantomeBlanc.Image = CType(resources.GetObject("picFantomeBlanc.Image"), System.Drawing.Image)
        Me.picFantomeBlanc.Location = New System.Drawing.Point(526, 258)
        Me.picFantomeBlanc.Name = "picFantomeBlanc"
        Me.picFantomeBlanc.Size = New System.Drawing.Size(54, 50)
        Me.picFantomeBlanc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFantomeBlanc.TabIndex = 87
        Me.picFantomeBlanc.TabStop = False
        '
        'picFantomeVert
        '
        Me.picFantomeVert.BackColor = System.Drawing.Color.Transparent
        Me.picFantomeVert.Image = CType(resources.GetObject("picFantomeVert.Image"), System.Drawing.Image)
        Me.picFantomeVert.Location = New System.Drawing.Point(761, 258)
        Me.picFantomeVert.Name = "picFantomeVert"
        Me.picFantomeVert.Size = New System.Drawing.Size(54, 50)
        Me.picFantomeVert.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFantomeVert.TabIndex = 90
        Me.picFantomeVert.TabStop = False
        '
        'picFantomeBleu
        '
        Me.picFantomeBleu.BackColor = System.Drawing.Color.Transparent
        Me.picFantomeBleu.Image = CType(resources.GetObject("picFantomeBleu.Image"), System.Drawing.Image)
        Me.picFantomeBleu.Location = New System.Drawing.Point(607, 258)
        Me.picFantomeBleu.Name = "picFantomeBleu"
        Me.picFantomeBleu.Size = New System.Drawing.Size(54, 50)
        Me.picFantomeBleu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFantomeBleu.TabIndex = 88
        Me.picFantomeBleu.TabStop = False
        '
        'picFantomeRouge
        '
        Me.picFantomeRouge.BackColor = System.Drawing.Color.Transparent
        Me.picFantomeRouge.Image = CType(resources.GetObject("picFantomeRouge.Image"), System.Drawing.Image)
        Me.picFantomeRouge.Location = New System.Drawing.Point(685, 258)
        Me.picFantomeRouge.Name = "picFantomeRouge"
        Me.picFantomeRouge.Size = New System.Drawing.Size(54, 50)
        Me.picFantomeRouge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFantomeRouge.TabIndex = 89
        Me.picFantomeRouge.TabStop = False
        '
        'lbl_FaTrouver
        '
        Me.lbl_FaTrouver.AutoSize = True
        Me.lbl_FaTrouver.BackColor = System.Drawing.Color.Transparent
        Me.lbl_FaTrouver.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FaTrouver.ForeColor = System.Drawing.Color.White
        Me.lbl_FaTrouver.Location = New System.Drawing.Point(580, 199)
        Me.lbl_FaTrouver.Name = "lbl_FaTrouver"
        Me.lbl_FaTrouver.Size = New System.Drawing.Size(158, 20)
        Me.lbl_FaTrouver.TabIndex = 91
        Me.lbl_FaTrouver.Text = "Fantômes à trouvés :"
        '
        'PlateauTuilesDetruites
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(904, 501)
        Me.Controls.Add(Me.lbl_FaTrouver)
        Me.Controls.Add(Me.picFantomeBlanc)
        Me.Controls.Add(Me.picFantomeVert)
        Me.Controls.Add(Me.picFantomeBleu)
        Me.Controls.Add(Me.picFantomeRouge)
        Me.Controls.Add(Me.lbl_FantomeTrouvé)
        Me.Controls.Add(Me.lbl_fantomeTrouverText)
        Me.Controls.Add(Me.lbl_score)
        Me.Controls.Add(Me.lbl_textScore)
        Me.Controls.Add(Me.lbl_consigne)
        Me.Controls.Add(Me.lbl_joueur)
        Me.Controls.Add(Me.pnlTuilesGauche)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PlateauTuilesDetruites"
        Me.Text = "PlateauTuilesDetruites"
        Me.pnlTuilesGauche.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFantomeBlanc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFantomeVert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFantomeBleu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFantomeRouge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlTuilesGauche As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents PictureBox36 As PictureBox
    Friend WithEvents PictureBox35 As PictureBox
    Friend WithEvents PictureBox34 As PictureBox
    Friend WithEvents PictureBox33 As PictureBox
    Friend WithEvents PictureBox32 As PictureBox
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents lbl_joueur As Label
    Friend WithEvents lbl_consigne As Label
    Friend WithEvents lbl_textScore As Label
    Friend WithEvents lbl_score As Label
    Friend WithEvents lbl_fantomeTrouverText As Label
    Friend WithEvents lbl_FantomeTrouvé As Label
    Friend WithEvents picFantomeBlanc As PictureBox
    Friend WithEvents picFantomeVert As PictureBox
    Friend WithEvents picFantomeBleu As PictureBox
    Friend WithEvents picFantomeRouge As PictureBox
    Friend WithEvents lbl_FaTrouver As Label
End Class
