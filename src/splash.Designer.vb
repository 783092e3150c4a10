<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class splash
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(splash))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.validation = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.e_dd = New System.Windows.Forms.ComboBox
        Me.Commande2 = New System.Windows.Forms.Button
        Me.uss = New System.Windows.Forms.TextBox
        Me.ulg = New System.Windows.Forms.TextBox
        Me.Etiquette27_14 = New System.Windows.Forms.Label
        Me.Etiquette27_15 = New System.Windows.Forms.Label
        Me.alarme = New System.Windows.Forms.Label
        Me.ln_0 = New System.Windows.Forms.PictureBox
        Me.ln_1 = New System.Windows.Forms.PictureBox
        Me.ln_2 = New System.Windows.Forms.PictureBox
        Me.site_web = New System.Windows.Forms.Button
        Me.email_sup = New System.Windows.Forms.Button
        Me.prix = New System.Windows.Forms.Label
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ln_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ln_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ln_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(141, 86)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'validation
        '
        Me.validation.BackColor = System.Drawing.Color.Transparent
        Me.validation.Image = CType(resources.GetObject("validation.Image"), System.Drawing.Image)
        Me.validation.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.validation.Location = New System.Drawing.Point(108, 214)
        Me.validation.Name = "validation"
        Me.validation.Size = New System.Drawing.Size(80, 25)
        Me.validation.TabIndex = 100
        Me.validation.Text = "Quit"
        Me.validation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.validation.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(22, 214)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 25)
        Me.Button1.TabIndex = 99
        Me.Button1.Text = "Enter"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Alba", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(12, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(470, 59)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "Assets Management - Psi3"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(307, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 20)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "Version"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(382, 222)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 13)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "Copyright Vendor 2010"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(280, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 25)
        Me.Button2.TabIndex = 105
        Me.Button2.Text = "Acheter"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.Transparent
        Me.Frame5.Controls.Add(Me.prix)
        Me.Frame5.Controls.Add(Me.PictureBox1)
        Me.Frame5.Controls.Add(Me.Label8)
        Me.Frame5.Controls.Add(Me.Label9)
        Me.Frame5.Controls.Add(Me.Label7)
        Me.Frame5.Controls.Add(Me.Label6)
        Me.Frame5.Controls.Add(Me.Label4)
        Me.Frame5.Controls.Add(Me.Label5)
        Me.Frame5.Controls.Add(Me.Button3)
        Me.Frame5.Controls.Add(Me.e_dd)
        Me.Frame5.Controls.Add(Me.Commande2)
        Me.Frame5.Controls.Add(Me.Button2)
        Me.Frame5.Controls.Add(Me.uss)
        Me.Frame5.Controls.Add(Me.ulg)
        Me.Frame5.Controls.Add(Me.Etiquette27_14)
        Me.Frame5.Controls.Add(Me.Etiquette27_15)
        Me.Frame5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Frame5.Location = New System.Drawing.Point(12, 272)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(470, 165)
        Me.Frame5.TabIndex = 104
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Licence"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(370, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(97, 26)
        Me.PictureBox1.TabIndex = 113
        Me.PictureBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(73, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(286, 13)
        Me.Label8.TabIndex = 112
        Me.Label8.Text = "Entrez le No de série que vous recevrez en retour par email"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(7, 106)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(14, 13)
        Me.Label9.TabIndex = 111
        Me.Label9.Text = "3"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(73, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(262, 13)
        Me.Label7.TabIndex = 110
        Me.Label7.Text = "Envoyez par email le numéro d'un de vos disques durs"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(7, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(7, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(73, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(109, 13)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "Achetez Psi3 en ligne"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(280, 76)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(80, 25)
        Me.Button3.TabIndex = 99
        Me.Button3.Tag = "serie"
        Me.Button3.Text = "Email"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = False
        '
        'e_dd
        '
        Me.e_dd.BackColor = System.Drawing.SystemColors.Window
        Me.e_dd.Cursor = System.Windows.Forms.Cursors.Default
        Me.e_dd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.e_dd.Location = New System.Drawing.Point(92, 78)
        Me.e_dd.Name = "e_dd"
        Me.e_dd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.e_dd.Size = New System.Drawing.Size(57, 21)
        Me.e_dd.TabIndex = 98
        Me.e_dd.Tag = "serie"
        '
        'Commande2
        '
        Me.Commande2.Image = CType(resources.GetObject("Commande2.Image"), System.Drawing.Image)
        Me.Commande2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Commande2.Location = New System.Drawing.Point(280, 122)
        Me.Commande2.Name = "Commande2"
        Me.Commande2.Size = New System.Drawing.Size(80, 25)
        Me.Commande2.TabIndex = 97
        Me.Commande2.Text = "Valider"
        Me.Commande2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Commande2.UseVisualStyleBackColor = True
        '
        'uss
        '
        Me.uss.AcceptsReturn = True
        Me.uss.BackColor = System.Drawing.SystemColors.Window
        Me.uss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uss.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.uss.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uss.Location = New System.Drawing.Point(92, 126)
        Me.uss.MaxLength = 0
        Me.uss.Name = "uss"
        Me.uss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uss.Size = New System.Drawing.Size(176, 20)
        Me.uss.TabIndex = 35
        '
        'ulg
        '
        Me.ulg.AcceptsReturn = True
        Me.ulg.BackColor = System.Drawing.SystemColors.Window
        Me.ulg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ulg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ulg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ulg.Location = New System.Drawing.Point(155, 79)
        Me.ulg.MaxLength = 0
        Me.ulg.Name = "ulg"
        Me.ulg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ulg.Size = New System.Drawing.Size(113, 20)
        Me.ulg.TabIndex = 0
        '
        'Etiquette27_14
        '
        Me.Etiquette27_14.AutoSize = True
        Me.Etiquette27_14.BackColor = System.Drawing.Color.Transparent
        Me.Etiquette27_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Etiquette27_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Etiquette27_14.Location = New System.Drawing.Point(7, 128)
        Me.Etiquette27_14.Name = "Etiquette27_14"
        Me.Etiquette27_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Etiquette27_14.Size = New System.Drawing.Size(61, 13)
        Me.Etiquette27_14.TabIndex = 77
        Me.Etiquette27_14.Text = "N° de Série"
        '
        'Etiquette27_15
        '
        Me.Etiquette27_15.AutoSize = True
        Me.Etiquette27_15.BackColor = System.Drawing.Color.Transparent
        Me.Etiquette27_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Etiquette27_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Etiquette27_15.Location = New System.Drawing.Point(7, 81)
        Me.Etiquette27_15.Name = "Etiquette27_15"
        Me.Etiquette27_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Etiquette27_15.Size = New System.Drawing.Size(43, 13)
        Me.Etiquette27_15.TabIndex = 76
        Me.Etiquette27_15.Text = "Lecteur"
        '
        'alarme
        '
        Me.alarme.BackColor = System.Drawing.Color.Transparent
        Me.alarme.Cursor = System.Windows.Forms.Cursors.Default
        Me.alarme.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.alarme.Location = New System.Drawing.Point(66, 184)
        Me.alarme.Name = "alarme"
        Me.alarme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.alarme.Size = New System.Drawing.Size(367, 17)
        Me.alarme.TabIndex = 75
        Me.alarme.Text = "Version d'évaluation - Certains paramètres Article sont désactivés"
        '
        'ln_0
        '
        Me.ln_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.ln_0.Image = CType(resources.GetObject("ln_0.Image"), System.Drawing.Image)
        Me.ln_0.Location = New System.Drawing.Point(214, 219)
        Me.ln_0.Name = "ln_0"
        Me.ln_0.Size = New System.Drawing.Size(20, 14)
        Me.ln_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ln_0.TabIndex = 106
        Me.ln_0.TabStop = False
        '
        'ln_1
        '
        Me.ln_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ln_1.Image = CType(resources.GetObject("ln_1.Image"), System.Drawing.Image)
        Me.ln_1.Location = New System.Drawing.Point(240, 219)
        Me.ln_1.Name = "ln_1"
        Me.ln_1.Size = New System.Drawing.Size(20, 14)
        Me.ln_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ln_1.TabIndex = 107
        Me.ln_1.TabStop = False
        '
        'ln_2
        '
        Me.ln_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ln_2.Image = CType(resources.GetObject("ln_2.Image"), System.Drawing.Image)
        Me.ln_2.Location = New System.Drawing.Point(266, 219)
        Me.ln_2.Name = "ln_2"
        Me.ln_2.Size = New System.Drawing.Size(20, 14)
        Me.ln_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ln_2.TabIndex = 108
        Me.ln_2.TabStop = False
        '
        'site_web
        '
        Me.site_web.Image = CType(resources.GetObject("site_web.Image"), System.Drawing.Image)
        Me.site_web.Location = New System.Drawing.Point(338, 214)
        Me.site_web.Name = "site_web"
        Me.site_web.Size = New System.Drawing.Size(33, 25)
        Me.site_web.TabIndex = 326
        Me.site_web.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.site_web.UseVisualStyleBackColor = True
        '
        'email_sup
        '
        Me.email_sup.BackColor = System.Drawing.SystemColors.Control
        Me.email_sup.Cursor = System.Windows.Forms.Cursors.Default
        Me.email_sup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.email_sup.Image = CType(resources.GetObject("email_sup.Image"), System.Drawing.Image)
        Me.email_sup.Location = New System.Drawing.Point(299, 214)
        Me.email_sup.Name = "email_sup"
        Me.email_sup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.email_sup.Size = New System.Drawing.Size(33, 25)
        Me.email_sup.TabIndex = 325
        Me.email_sup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.email_sup.UseVisualStyleBackColor = True
        '
        'prix
        '
        Me.prix.AutoSize = True
        Me.prix.BackColor = System.Drawing.Color.Transparent
        Me.prix.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prix.ForeColor = System.Drawing.Color.Maroon
        Me.prix.Location = New System.Drawing.Point(386, 45)
        Me.prix.Name = "prix"
        Me.prix.Size = New System.Drawing.Size(57, 20)
        Me.prix.TabIndex = 115
        Me.prix.Text = "1000 R$"
        Me.prix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.prix.UseCompatibleTextRendering = True
        '
        'splash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(500, 450)
        Me.Controls.Add(Me.site_web)
        Me.Controls.Add(Me.email_sup)
        Me.Controls.Add(Me.ln_0)
        Me.Controls.Add(Me.ln_1)
        Me.Controls.Add(Me.ln_2)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.alarme)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.validation)
        Me.Controls.Add(Me.Button1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "splash"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ln_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ln_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ln_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents validation As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents e_dd As System.Windows.Forms.ComboBox
    Friend WithEvents Commande2 As System.Windows.Forms.Button
    Public WithEvents uss As System.Windows.Forms.TextBox
    Public WithEvents ulg As System.Windows.Forms.TextBox
    Public WithEvents Etiquette27_14 As System.Windows.Forms.Label
    Public WithEvents Etiquette27_15 As System.Windows.Forms.Label
    Public WithEvents alarme As System.Windows.Forms.Label
    Public WithEvents ln_0 As System.Windows.Forms.PictureBox
    Public WithEvents ln_1 As System.Windows.Forms.PictureBox
    Public WithEvents ln_2 As System.Windows.Forms.PictureBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents site_web As System.Windows.Forms.Button
    Friend WithEvents email_sup As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents prix As System.Windows.Forms.Label

End Class
