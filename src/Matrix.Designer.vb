Partial Class Matrix
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Matrix))
        Me.a0101 = New System.Windows.Forms.Button
        Me.a0102 = New System.Windows.Forms.Button
        Me.a0103 = New System.Windows.Forms.Button
        Me.a0106 = New System.Windows.Forms.Button
        Me.a0105 = New System.Windows.Forms.Button
        Me.a0104 = New System.Windows.Forms.Button
        Me.a0108 = New System.Windows.Forms.Button
        Me.a0107 = New System.Windows.Forms.Button
        Me.a0116 = New System.Windows.Forms.Button
        Me.a0115 = New System.Windows.Forms.Button
        Me.a0114 = New System.Windows.Forms.Button
        Me.a0113 = New System.Windows.Forms.Button
        Me.a0112 = New System.Windows.Forms.Button
        Me.a0111 = New System.Windows.Forms.Button
        Me.a0110 = New System.Windows.Forms.Button
        Me.a0109 = New System.Windows.Forms.Button
        Me.a0216 = New System.Windows.Forms.Button
        Me.a0215 = New System.Windows.Forms.Button
        Me.a0214 = New System.Windows.Forms.Button
        Me.a0213 = New System.Windows.Forms.Button
        Me.a0212 = New System.Windows.Forms.Button
        Me.a0211 = New System.Windows.Forms.Button
        Me.a0210 = New System.Windows.Forms.Button
        Me.a0209 = New System.Windows.Forms.Button
        Me.a0208 = New System.Windows.Forms.Button
        Me.a0207 = New System.Windows.Forms.Button
        Me.a0206 = New System.Windows.Forms.Button
        Me.a0205 = New System.Windows.Forms.Button
        Me.a0204 = New System.Windows.Forms.Button
        Me.a0203 = New System.Windows.Forms.Button
        Me.a0202 = New System.Windows.Forms.Button
        Me.a0201 = New System.Windows.Forms.Button
        Me.a0316 = New System.Windows.Forms.Button
        Me.a0315 = New System.Windows.Forms.Button
        Me.a0314 = New System.Windows.Forms.Button
        Me.a0313 = New System.Windows.Forms.Button
        Me.a0312 = New System.Windows.Forms.Button
        Me.a0311 = New System.Windows.Forms.Button
        Me.a0310 = New System.Windows.Forms.Button
        Me.a0309 = New System.Windows.Forms.Button
        Me.a0308 = New System.Windows.Forms.Button
        Me.a0307 = New System.Windows.Forms.Button
        Me.a0306 = New System.Windows.Forms.Button
        Me.a0305 = New System.Windows.Forms.Button
        Me.a0304 = New System.Windows.Forms.Button
        Me.a0303 = New System.Windows.Forms.Button
        Me.a0302 = New System.Windows.Forms.Button
        Me.a0301 = New System.Windows.Forms.Button
        Me.a0416 = New System.Windows.Forms.Button
        Me.a0415 = New System.Windows.Forms.Button
        Me.a0414 = New System.Windows.Forms.Button
        Me.a0413 = New System.Windows.Forms.Button
        Me.a0412 = New System.Windows.Forms.Button
        Me.a0411 = New System.Windows.Forms.Button
        Me.a0410 = New System.Windows.Forms.Button
        Me.a0409 = New System.Windows.Forms.Button
        Me.a0408 = New System.Windows.Forms.Button
        Me.a0407 = New System.Windows.Forms.Button
        Me.a0406 = New System.Windows.Forms.Button
        Me.a0405 = New System.Windows.Forms.Button
        Me.a0404 = New System.Windows.Forms.Button
        Me.a0403 = New System.Windows.Forms.Button
        Me.a0402 = New System.Windows.Forms.Button
        Me.a0401 = New System.Windows.Forms.Button
        Me.a0516 = New System.Windows.Forms.Button
        Me.a0515 = New System.Windows.Forms.Button
        Me.a0514 = New System.Windows.Forms.Button
        Me.a0513 = New System.Windows.Forms.Button
        Me.a0512 = New System.Windows.Forms.Button
        Me.a0511 = New System.Windows.Forms.Button
        Me.a0510 = New System.Windows.Forms.Button
        Me.a0509 = New System.Windows.Forms.Button
        Me.a0508 = New System.Windows.Forms.Button
        Me.a0507 = New System.Windows.Forms.Button
        Me.a0506 = New System.Windows.Forms.Button
        Me.a0505 = New System.Windows.Forms.Button
        Me.a0504 = New System.Windows.Forms.Button
        Me.a0503 = New System.Windows.Forms.Button
        Me.a0502 = New System.Windows.Forms.Button
        Me.a0501 = New System.Windows.Forms.Button
        Me.a0616 = New System.Windows.Forms.Button
        Me.a0615 = New System.Windows.Forms.Button
        Me.a0614 = New System.Windows.Forms.Button
        Me.a0613 = New System.Windows.Forms.Button
        Me.a0612 = New System.Windows.Forms.Button
        Me.a0611 = New System.Windows.Forms.Button
        Me.a0610 = New System.Windows.Forms.Button
        Me.a0609 = New System.Windows.Forms.Button
        Me.a0608 = New System.Windows.Forms.Button
        Me.a0607 = New System.Windows.Forms.Button
        Me.a0606 = New System.Windows.Forms.Button
        Me.a0605 = New System.Windows.Forms.Button
        Me.a0604 = New System.Windows.Forms.Button
        Me.a0603 = New System.Windows.Forms.Button
        Me.a0602 = New System.Windows.Forms.Button
        Me.a0601 = New System.Windows.Forms.Button
        Me.a0716 = New System.Windows.Forms.Button
        Me.a0715 = New System.Windows.Forms.Button
        Me.a0714 = New System.Windows.Forms.Button
        Me.a0713 = New System.Windows.Forms.Button
        Me.a0712 = New System.Windows.Forms.Button
        Me.a0711 = New System.Windows.Forms.Button
        Me.a0710 = New System.Windows.Forms.Button
        Me.a0709 = New System.Windows.Forms.Button
        Me.a0708 = New System.Windows.Forms.Button
        Me.a0707 = New System.Windows.Forms.Button
        Me.a0706 = New System.Windows.Forms.Button
        Me.a0705 = New System.Windows.Forms.Button
        Me.a0704 = New System.Windows.Forms.Button
        Me.a0703 = New System.Windows.Forms.Button
        Me.a0702 = New System.Windows.Forms.Button
        Me.a0701 = New System.Windows.Forms.Button
        Me.a0816 = New System.Windows.Forms.Button
        Me.a0815 = New System.Windows.Forms.Button
        Me.a0814 = New System.Windows.Forms.Button
        Me.a0813 = New System.Windows.Forms.Button
        Me.a0812 = New System.Windows.Forms.Button
        Me.a0811 = New System.Windows.Forms.Button
        Me.a0810 = New System.Windows.Forms.Button
        Me.a0809 = New System.Windows.Forms.Button
        Me.a0808 = New System.Windows.Forms.Button
        Me.a0807 = New System.Windows.Forms.Button
        Me.a0806 = New System.Windows.Forms.Button
        Me.a0805 = New System.Windows.Forms.Button
        Me.a0804 = New System.Windows.Forms.Button
        Me.a0803 = New System.Windows.Forms.Button
        Me.a0802 = New System.Windows.Forms.Button
        Me.a0801 = New System.Windows.Forms.Button
        Me.a1616 = New System.Windows.Forms.Button
        Me.a1615 = New System.Windows.Forms.Button
        Me.a1614 = New System.Windows.Forms.Button
        Me.a1613 = New System.Windows.Forms.Button
        Me.a1612 = New System.Windows.Forms.Button
        Me.a1611 = New System.Windows.Forms.Button
        Me.a1610 = New System.Windows.Forms.Button
        Me.a1609 = New System.Windows.Forms.Button
        Me.a1608 = New System.Windows.Forms.Button
        Me.a1607 = New System.Windows.Forms.Button
        Me.a1606 = New System.Windows.Forms.Button
        Me.a1605 = New System.Windows.Forms.Button
        Me.a1604 = New System.Windows.Forms.Button
        Me.a1603 = New System.Windows.Forms.Button
        Me.a1602 = New System.Windows.Forms.Button
        Me.a1601 = New System.Windows.Forms.Button
        Me.a1516 = New System.Windows.Forms.Button
        Me.a1515 = New System.Windows.Forms.Button
        Me.a1514 = New System.Windows.Forms.Button
        Me.a1513 = New System.Windows.Forms.Button
        Me.a1512 = New System.Windows.Forms.Button
        Me.a1511 = New System.Windows.Forms.Button
        Me.a1510 = New System.Windows.Forms.Button
        Me.a1509 = New System.Windows.Forms.Button
        Me.a1508 = New System.Windows.Forms.Button
        Me.a1507 = New System.Windows.Forms.Button
        Me.a1506 = New System.Windows.Forms.Button
        Me.a1505 = New System.Windows.Forms.Button
        Me.a1504 = New System.Windows.Forms.Button
        Me.a1503 = New System.Windows.Forms.Button
        Me.a1502 = New System.Windows.Forms.Button
        Me.a1501 = New System.Windows.Forms.Button
        Me.a1416 = New System.Windows.Forms.Button
        Me.a1415 = New System.Windows.Forms.Button
        Me.a1414 = New System.Windows.Forms.Button
        Me.a1413 = New System.Windows.Forms.Button
        Me.a1412 = New System.Windows.Forms.Button
        Me.a1411 = New System.Windows.Forms.Button
        Me.a1410 = New System.Windows.Forms.Button
        Me.a1409 = New System.Windows.Forms.Button
        Me.a1408 = New System.Windows.Forms.Button
        Me.a1407 = New System.Windows.Forms.Button
        Me.a1406 = New System.Windows.Forms.Button
        Me.a1405 = New System.Windows.Forms.Button
        Me.a1404 = New System.Windows.Forms.Button
        Me.a1403 = New System.Windows.Forms.Button
        Me.a1402 = New System.Windows.Forms.Button
        Me.a1401 = New System.Windows.Forms.Button
        Me.a1316 = New System.Windows.Forms.Button
        Me.a1315 = New System.Windows.Forms.Button
        Me.a1314 = New System.Windows.Forms.Button
        Me.a1313 = New System.Windows.Forms.Button
        Me.a1312 = New System.Windows.Forms.Button
        Me.a1311 = New System.Windows.Forms.Button
        Me.a1310 = New System.Windows.Forms.Button
        Me.a1309 = New System.Windows.Forms.Button
        Me.a1308 = New System.Windows.Forms.Button
        Me.a1307 = New System.Windows.Forms.Button
        Me.a1306 = New System.Windows.Forms.Button
        Me.a1305 = New System.Windows.Forms.Button
        Me.a1304 = New System.Windows.Forms.Button
        Me.a1303 = New System.Windows.Forms.Button
        Me.a1302 = New System.Windows.Forms.Button
        Me.a1301 = New System.Windows.Forms.Button
        Me.a1216 = New System.Windows.Forms.Button
        Me.a1215 = New System.Windows.Forms.Button
        Me.a1214 = New System.Windows.Forms.Button
        Me.a1213 = New System.Windows.Forms.Button
        Me.a1212 = New System.Windows.Forms.Button
        Me.a1211 = New System.Windows.Forms.Button
        Me.a1210 = New System.Windows.Forms.Button
        Me.a1209 = New System.Windows.Forms.Button
        Me.a1208 = New System.Windows.Forms.Button
        Me.a1207 = New System.Windows.Forms.Button
        Me.a1206 = New System.Windows.Forms.Button
        Me.a1205 = New System.Windows.Forms.Button
        Me.a1204 = New System.Windows.Forms.Button
        Me.a1203 = New System.Windows.Forms.Button
        Me.a1202 = New System.Windows.Forms.Button
        Me.a1201 = New System.Windows.Forms.Button
        Me.a1116 = New System.Windows.Forms.Button
        Me.a1115 = New System.Windows.Forms.Button
        Me.a1114 = New System.Windows.Forms.Button
        Me.a1113 = New System.Windows.Forms.Button
        Me.a1112 = New System.Windows.Forms.Button
        Me.a1111 = New System.Windows.Forms.Button
        Me.a1110 = New System.Windows.Forms.Button
        Me.a1109 = New System.Windows.Forms.Button
        Me.a1108 = New System.Windows.Forms.Button
        Me.a1107 = New System.Windows.Forms.Button
        Me.a1106 = New System.Windows.Forms.Button
        Me.a1105 = New System.Windows.Forms.Button
        Me.a1104 = New System.Windows.Forms.Button
        Me.a1103 = New System.Windows.Forms.Button
        Me.a1102 = New System.Windows.Forms.Button
        Me.a1101 = New System.Windows.Forms.Button
        Me.a1016 = New System.Windows.Forms.Button
        Me.a1015 = New System.Windows.Forms.Button
        Me.a1014 = New System.Windows.Forms.Button
        Me.a1013 = New System.Windows.Forms.Button
        Me.a1012 = New System.Windows.Forms.Button
        Me.a1011 = New System.Windows.Forms.Button
        Me.a1010 = New System.Windows.Forms.Button
        Me.a1009 = New System.Windows.Forms.Button
        Me.a1008 = New System.Windows.Forms.Button
        Me.a1007 = New System.Windows.Forms.Button
        Me.a1006 = New System.Windows.Forms.Button
        Me.a1005 = New System.Windows.Forms.Button
        Me.a1004 = New System.Windows.Forms.Button
        Me.a1003 = New System.Windows.Forms.Button
        Me.a1002 = New System.Windows.Forms.Button
        Me.a1001 = New System.Windows.Forms.Button
        Me.a0916 = New System.Windows.Forms.Button
        Me.a0915 = New System.Windows.Forms.Button
        Me.a0914 = New System.Windows.Forms.Button
        Me.a0913 = New System.Windows.Forms.Button
        Me.a0912 = New System.Windows.Forms.Button
        Me.a0911 = New System.Windows.Forms.Button
        Me.a0910 = New System.Windows.Forms.Button
        Me.a0909 = New System.Windows.Forms.Button
        Me.a0908 = New System.Windows.Forms.Button
        Me.a0907 = New System.Windows.Forms.Button
        Me.a0906 = New System.Windows.Forms.Button
        Me.a0905 = New System.Windows.Forms.Button
        Me.a0904 = New System.Windows.Forms.Button
        Me.a0903 = New System.Windows.Forms.Button
        Me.a0902 = New System.Windows.Forms.Button
        Me.a0901 = New System.Windows.Forms.Button
        Me.c16 = New System.Windows.Forms.Button
        Me.c15 = New System.Windows.Forms.Button
        Me.c14 = New System.Windows.Forms.Button
        Me.c13 = New System.Windows.Forms.Button
        Me.c12 = New System.Windows.Forms.Button
        Me.c11 = New System.Windows.Forms.Button
        Me.c10 = New System.Windows.Forms.Button
        Me.c09 = New System.Windows.Forms.Button
        Me.c08 = New System.Windows.Forms.Button
        Me.c07 = New System.Windows.Forms.Button
        Me.c06 = New System.Windows.Forms.Button
        Me.c05 = New System.Windows.Forms.Button
        Me.c04 = New System.Windows.Forms.Button
        Me.c03 = New System.Windows.Forms.Button
        Me.c02 = New System.Windows.Forms.Button
        Me.c01 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.b16 = New System.Windows.Forms.Button
        Me.b15 = New System.Windows.Forms.Button
        Me.b14 = New System.Windows.Forms.Button
        Me.b13 = New System.Windows.Forms.Button
        Me.b12 = New System.Windows.Forms.Button
        Me.b11 = New System.Windows.Forms.Button
        Me.b10 = New System.Windows.Forms.Button
        Me.b09 = New System.Windows.Forms.Button
        Me.b08 = New System.Windows.Forms.Button
        Me.b07 = New System.Windows.Forms.Button
        Me.b06 = New System.Windows.Forms.Button
        Me.b05 = New System.Windows.Forms.Button
        Me.b04 = New System.Windows.Forms.Button
        Me.b03 = New System.Windows.Forms.Button
        Me.b02 = New System.Windows.Forms.Button
        Me.b01 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.tempo = New System.Windows.Forms.TrackBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.vibrato = New System.Windows.Forms.TrackBar
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.pedale = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.mode = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.instrument = New System.Windows.Forms.ComboBox
        Me.alea = New System.Windows.Forms.Button
        Me.transdown = New System.Windows.Forms.Button
        Me.volume = New System.Windows.Forms.TrackBar
        Me.transup = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.octave = New System.Windows.Forms.TrackBar
        Me.longnote = New System.Windows.Forms.TrackBar
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.boucle = New System.Windows.Forms.TrackBar
        Me.jouer = New System.Windows.Forms.Button
        Me.arret = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.la01 = New System.Windows.Forms.Button
        Me.la02 = New System.Windows.Forms.Button
        Me.la03 = New System.Windows.Forms.Button
        Me.la04 = New System.Windows.Forms.Button
        Me.la05 = New System.Windows.Forms.Button
        Me.la06 = New System.Windows.Forms.Button
        Me.la07 = New System.Windows.Forms.Button
        Me.la08 = New System.Windows.Forms.Button
        Me.la16 = New System.Windows.Forms.Button
        Me.la15 = New System.Windows.Forms.Button
        Me.la14 = New System.Windows.Forms.Button
        Me.la13 = New System.Windows.Forms.Button
        Me.la12 = New System.Windows.Forms.Button
        Me.la11 = New System.Windows.Forms.Button
        Me.la10 = New System.Windows.Forms.Button
        Me.la09 = New System.Windows.Forms.Button
        Me.lb16 = New System.Windows.Forms.Button
        Me.lb15 = New System.Windows.Forms.Button
        Me.lb14 = New System.Windows.Forms.Button
        Me.lb13 = New System.Windows.Forms.Button
        Me.lb12 = New System.Windows.Forms.Button
        Me.lb11 = New System.Windows.Forms.Button
        Me.lb10 = New System.Windows.Forms.Button
        Me.lb09 = New System.Windows.Forms.Button
        Me.lb08 = New System.Windows.Forms.Button
        Me.lb07 = New System.Windows.Forms.Button
        Me.lb06 = New System.Windows.Forms.Button
        Me.lb05 = New System.Windows.Forms.Button
        Me.lb04 = New System.Windows.Forms.Button
        Me.lb03 = New System.Windows.Forms.Button
        Me.lb02 = New System.Windows.Forms.Button
        Me.lb01 = New System.Windows.Forms.Button
        Me.device = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.fin = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.reset_a = New System.Windows.Forms.Button
        Me.reset_b = New System.Windows.Forms.Button
        Me.reset_c = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.sauve = New System.Windows.Forms.Button
        Me.ouvre = New System.Windows.Forms.Button
        Me.fichier = New System.Windows.Forms.TextBox
        Me.ofd = New System.Windows.Forms.OpenFileDialog
        Me.sfd = New System.Windows.Forms.SaveFileDialog
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.tempo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.vibrato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volume, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.octave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.longnote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.boucle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        'a0101
        Me.a0101.Location = New System.Drawing.Point(74, 24)
        Me.a0101.Name = "a0101"
        Me.a0101.Size = New System.Drawing.Size(32, 32)
        Me.a0101.TabIndex = 0
        Me.a0101.UseVisualStyleBackColor = True
        'a0102
        Me.a0102.Location = New System.Drawing.Point(112, 24)
        Me.a0102.Name = "a0102"
        Me.a0102.Size = New System.Drawing.Size(32, 32)
        Me.a0102.TabIndex = 1
        Me.a0102.UseVisualStyleBackColor = True
        'a0103
        Me.a0103.Location = New System.Drawing.Point(150, 24)
        Me.a0103.Name = "a0103"
        Me.a0103.Size = New System.Drawing.Size(32, 32)
        Me.a0103.TabIndex = 2
        Me.a0103.UseVisualStyleBackColor = True
        'a0106
        Me.a0106.Location = New System.Drawing.Point(264, 24)
        Me.a0106.Name = "a0106"
        Me.a0106.Size = New System.Drawing.Size(32, 32)
        Me.a0106.TabIndex = 5
        Me.a0106.UseVisualStyleBackColor = True
        'a0105
        Me.a0105.Location = New System.Drawing.Point(226, 24)
        Me.a0105.Name = "a0105"
        Me.a0105.Size = New System.Drawing.Size(32, 32)
        Me.a0105.TabIndex = 4
        Me.a0105.UseVisualStyleBackColor = True
        'a0104
        Me.a0104.Location = New System.Drawing.Point(188, 24)
        Me.a0104.Name = "a0104"
        Me.a0104.Size = New System.Drawing.Size(32, 32)
        Me.a0104.TabIndex = 3
        Me.a0104.UseVisualStyleBackColor = True
        'a0108
        Me.a0108.Location = New System.Drawing.Point(340, 24)
        Me.a0108.Name = "a0108"
        Me.a0108.Size = New System.Drawing.Size(32, 32)
        Me.a0108.TabIndex = 7
        Me.a0108.UseVisualStyleBackColor = True
        'a0107
        Me.a0107.Location = New System.Drawing.Point(302, 24)
        Me.a0107.Name = "a0107"
        Me.a0107.Size = New System.Drawing.Size(32, 32)
        Me.a0107.TabIndex = 6
        Me.a0107.UseVisualStyleBackColor = True
        'a0116
        Me.a0116.Location = New System.Drawing.Point(644, 24)
        Me.a0116.Name = "a0116"
        Me.a0116.Size = New System.Drawing.Size(32, 32)
        Me.a0116.TabIndex = 15
        Me.a0116.UseVisualStyleBackColor = True
        'a0115
        Me.a0115.Location = New System.Drawing.Point(606, 24)
        Me.a0115.Name = "a0115"
        Me.a0115.Size = New System.Drawing.Size(32, 32)
        Me.a0115.TabIndex = 14
        Me.a0115.UseVisualStyleBackColor = True
        'a0114
        Me.a0114.Location = New System.Drawing.Point(568, 24)
        Me.a0114.Name = "a0114"
        Me.a0114.Size = New System.Drawing.Size(32, 32)
        Me.a0114.TabIndex = 13
        Me.a0114.UseVisualStyleBackColor = True
        'a0113
        Me.a0113.Location = New System.Drawing.Point(530, 24)
        Me.a0113.Name = "a0113"
        Me.a0113.Size = New System.Drawing.Size(32, 32)
        Me.a0113.TabIndex = 12
        Me.a0113.UseVisualStyleBackColor = True
        'a0112
        Me.a0112.Location = New System.Drawing.Point(492, 24)
        Me.a0112.Name = "a0112"
        Me.a0112.Size = New System.Drawing.Size(32, 32)
        Me.a0112.TabIndex = 11
        Me.a0112.UseVisualStyleBackColor = True
        'a0111
        Me.a0111.Location = New System.Drawing.Point(454, 24)
        Me.a0111.Name = "a0111"
        Me.a0111.Size = New System.Drawing.Size(32, 32)
        Me.a0111.TabIndex = 10
        Me.a0111.UseVisualStyleBackColor = True
        'a0110
        Me.a0110.Location = New System.Drawing.Point(416, 24)
        Me.a0110.Name = "a0110"
        Me.a0110.Size = New System.Drawing.Size(32, 32)
        Me.a0110.TabIndex = 9
        Me.a0110.UseVisualStyleBackColor = True
        'a0109
        Me.a0109.Location = New System.Drawing.Point(378, 24)
        Me.a0109.Name = "a0109"
        Me.a0109.Size = New System.Drawing.Size(32, 32)
        Me.a0109.TabIndex = 8
        Me.a0109.UseVisualStyleBackColor = True
        'a0216
        Me.a0216.Location = New System.Drawing.Point(644, 62)
        Me.a0216.Name = "a0216"
        Me.a0216.Size = New System.Drawing.Size(32, 32)
        Me.a0216.TabIndex = 31
        Me.a0216.UseVisualStyleBackColor = True
        'a0215
        Me.a0215.Location = New System.Drawing.Point(606, 62)
        Me.a0215.Name = "a0215"
        Me.a0215.Size = New System.Drawing.Size(32, 32)
        Me.a0215.TabIndex = 30
        Me.a0215.UseVisualStyleBackColor = True
        'a0214
        Me.a0214.Location = New System.Drawing.Point(568, 62)
        Me.a0214.Name = "a0214"
        Me.a0214.Size = New System.Drawing.Size(32, 32)
        Me.a0214.TabIndex = 29
        Me.a0214.UseVisualStyleBackColor = True
        'a0213
        Me.a0213.Location = New System.Drawing.Point(530, 62)
        Me.a0213.Name = "a0213"
        Me.a0213.Size = New System.Drawing.Size(32, 32)
        Me.a0213.TabIndex = 28
        Me.a0213.UseVisualStyleBackColor = True
        'a0212
        Me.a0212.Location = New System.Drawing.Point(492, 62)
        Me.a0212.Name = "a0212"
        Me.a0212.Size = New System.Drawing.Size(32, 32)
        Me.a0212.TabIndex = 27
        Me.a0212.UseVisualStyleBackColor = True
        'a0211
        Me.a0211.Location = New System.Drawing.Point(454, 62)
        Me.a0211.Name = "a0211"
        Me.a0211.Size = New System.Drawing.Size(32, 32)
        Me.a0211.TabIndex = 26
        Me.a0211.UseVisualStyleBackColor = True
        'a0210
        Me.a0210.Location = New System.Drawing.Point(416, 62)
        Me.a0210.Name = "a0210"
        Me.a0210.Size = New System.Drawing.Size(32, 32)
        Me.a0210.TabIndex = 25
        Me.a0210.UseVisualStyleBackColor = True
        'a0209
        Me.a0209.Location = New System.Drawing.Point(378, 62)
        Me.a0209.Name = "a0209"
        Me.a0209.Size = New System.Drawing.Size(32, 32)
        Me.a0209.TabIndex = 24
        Me.a0209.UseVisualStyleBackColor = True
        'a0208
        Me.a0208.Location = New System.Drawing.Point(340, 62)
        Me.a0208.Name = "a0208"
        Me.a0208.Size = New System.Drawing.Size(32, 32)
        Me.a0208.TabIndex = 23
        Me.a0208.UseVisualStyleBackColor = True
        'a0207
        Me.a0207.Location = New System.Drawing.Point(302, 62)
        Me.a0207.Name = "a0207"
        Me.a0207.Size = New System.Drawing.Size(32, 32)
        Me.a0207.TabIndex = 22
        Me.a0207.UseVisualStyleBackColor = True
        'a0206
        Me.a0206.Location = New System.Drawing.Point(264, 62)
        Me.a0206.Name = "a0206"
        Me.a0206.Size = New System.Drawing.Size(32, 32)
        Me.a0206.TabIndex = 21
        Me.a0206.UseVisualStyleBackColor = True
        'a0205
        Me.a0205.Location = New System.Drawing.Point(226, 62)
        Me.a0205.Name = "a0205"
        Me.a0205.Size = New System.Drawing.Size(32, 32)
        Me.a0205.TabIndex = 20
        Me.a0205.UseVisualStyleBackColor = True
        'a0204
        Me.a0204.Location = New System.Drawing.Point(188, 62)
        Me.a0204.Name = "a0204"
        Me.a0204.Size = New System.Drawing.Size(32, 32)
        Me.a0204.TabIndex = 19
        Me.a0204.UseVisualStyleBackColor = True
        'a0203
        Me.a0203.Location = New System.Drawing.Point(150, 62)
        Me.a0203.Name = "a0203"
        Me.a0203.Size = New System.Drawing.Size(32, 32)
        Me.a0203.TabIndex = 18
        Me.a0203.UseVisualStyleBackColor = True
        'a0202
        Me.a0202.Location = New System.Drawing.Point(112, 62)
        Me.a0202.Name = "a0202"
        Me.a0202.Size = New System.Drawing.Size(32, 32)
        Me.a0202.TabIndex = 17
        Me.a0202.UseVisualStyleBackColor = True
        'a0201
        Me.a0201.Location = New System.Drawing.Point(74, 62)
        Me.a0201.Name = "a0201"
        Me.a0201.Size = New System.Drawing.Size(32, 32)
        Me.a0201.TabIndex = 16
        Me.a0201.UseVisualStyleBackColor = True
        'a0316
        Me.a0316.Location = New System.Drawing.Point(644, 100)
        Me.a0316.Name = "a0316"
        Me.a0316.Size = New System.Drawing.Size(32, 32)
        Me.a0316.TabIndex = 47
        Me.a0316.UseVisualStyleBackColor = True
        'a0315
        Me.a0315.Location = New System.Drawing.Point(606, 100)
        Me.a0315.Name = "a0315"
        Me.a0315.Size = New System.Drawing.Size(32, 32)
        Me.a0315.TabIndex = 46
        Me.a0315.UseVisualStyleBackColor = True
        'a0314
        Me.a0314.Location = New System.Drawing.Point(568, 100)
        Me.a0314.Name = "a0314"
        Me.a0314.Size = New System.Drawing.Size(32, 32)
        Me.a0314.TabIndex = 45
        Me.a0314.UseVisualStyleBackColor = True
        'a0313
        Me.a0313.Location = New System.Drawing.Point(530, 100)
        Me.a0313.Name = "a0313"
        Me.a0313.Size = New System.Drawing.Size(32, 32)
        Me.a0313.TabIndex = 44
        Me.a0313.UseVisualStyleBackColor = True
        'a0312
        Me.a0312.Location = New System.Drawing.Point(492, 100)
        Me.a0312.Name = "a0312"
        Me.a0312.Size = New System.Drawing.Size(32, 32)
        Me.a0312.TabIndex = 43
        Me.a0312.UseVisualStyleBackColor = True
        'a0311
        Me.a0311.Location = New System.Drawing.Point(454, 100)
        Me.a0311.Name = "a0311"
        Me.a0311.Size = New System.Drawing.Size(32, 32)
        Me.a0311.TabIndex = 42
        Me.a0311.UseVisualStyleBackColor = True
        'a0310
        Me.a0310.Location = New System.Drawing.Point(416, 100)
        Me.a0310.Name = "a0310"
        Me.a0310.Size = New System.Drawing.Size(32, 32)
        Me.a0310.TabIndex = 41
        Me.a0310.UseVisualStyleBackColor = True
        'a0309
        Me.a0309.Location = New System.Drawing.Point(378, 100)
        Me.a0309.Name = "a0309"
        Me.a0309.Size = New System.Drawing.Size(32, 32)
        Me.a0309.TabIndex = 40
        Me.a0309.UseVisualStyleBackColor = True
        'a0308
        Me.a0308.Location = New System.Drawing.Point(340, 100)
        Me.a0308.Name = "a0308"
        Me.a0308.Size = New System.Drawing.Size(32, 32)
        Me.a0308.TabIndex = 39
        Me.a0308.UseVisualStyleBackColor = True
        'a0307
        Me.a0307.Location = New System.Drawing.Point(302, 100)
        Me.a0307.Name = "a0307"
        Me.a0307.Size = New System.Drawing.Size(32, 32)
        Me.a0307.TabIndex = 38
        Me.a0307.UseVisualStyleBackColor = True
        'a0306
        Me.a0306.Location = New System.Drawing.Point(264, 100)
        Me.a0306.Name = "a0306"
        Me.a0306.Size = New System.Drawing.Size(32, 32)
        Me.a0306.TabIndex = 37
        Me.a0306.UseVisualStyleBackColor = True
        'a0305
        Me.a0305.Location = New System.Drawing.Point(226, 100)
        Me.a0305.Name = "a0305"
        Me.a0305.Size = New System.Drawing.Size(32, 32)
        Me.a0305.TabIndex = 36
        Me.a0305.UseVisualStyleBackColor = True
        'a0304
        Me.a0304.Location = New System.Drawing.Point(188, 100)
        Me.a0304.Name = "a0304"
        Me.a0304.Size = New System.Drawing.Size(32, 32)
        Me.a0304.TabIndex = 35
        Me.a0304.UseVisualStyleBackColor = True
        'a0303
        Me.a0303.Location = New System.Drawing.Point(150, 100)
        Me.a0303.Name = "a0303"
        Me.a0303.Size = New System.Drawing.Size(32, 32)
        Me.a0303.TabIndex = 34
        Me.a0303.UseVisualStyleBackColor = True
        'a0302
        Me.a0302.Location = New System.Drawing.Point(112, 100)
        Me.a0302.Name = "a0302"
        Me.a0302.Size = New System.Drawing.Size(32, 32)
        Me.a0302.TabIndex = 33
        Me.a0302.UseVisualStyleBackColor = True
        'a0301
        Me.a0301.Location = New System.Drawing.Point(74, 100)
        Me.a0301.Name = "a0301"
        Me.a0301.Size = New System.Drawing.Size(32, 32)
        Me.a0301.TabIndex = 32
        Me.a0301.UseVisualStyleBackColor = True
        'a0416
        Me.a0416.Location = New System.Drawing.Point(644, 138)
        Me.a0416.Name = "a0416"
        Me.a0416.Size = New System.Drawing.Size(32, 32)
        Me.a0416.TabIndex = 63
        Me.a0416.UseVisualStyleBackColor = True
        'a0415
        Me.a0415.Location = New System.Drawing.Point(606, 138)
        Me.a0415.Name = "a0415"
        Me.a0415.Size = New System.Drawing.Size(32, 32)
        Me.a0415.TabIndex = 62
        Me.a0415.UseVisualStyleBackColor = True
        'a0414
        Me.a0414.Location = New System.Drawing.Point(568, 138)
        Me.a0414.Name = "a0414"
        Me.a0414.Size = New System.Drawing.Size(32, 32)
        Me.a0414.TabIndex = 61
        Me.a0414.UseVisualStyleBackColor = True
        'a0413
        Me.a0413.Location = New System.Drawing.Point(530, 138)
        Me.a0413.Name = "a0413"
        Me.a0413.Size = New System.Drawing.Size(32, 32)
        Me.a0413.TabIndex = 60
        Me.a0413.UseVisualStyleBackColor = True
        'a0412
        Me.a0412.Location = New System.Drawing.Point(492, 138)
        Me.a0412.Name = "a0412"
        Me.a0412.Size = New System.Drawing.Size(32, 32)
        Me.a0412.TabIndex = 59
        Me.a0412.UseVisualStyleBackColor = True
        'a0411
        Me.a0411.Location = New System.Drawing.Point(454, 138)
        Me.a0411.Name = "a0411"
        Me.a0411.Size = New System.Drawing.Size(32, 32)
        Me.a0411.TabIndex = 58
        Me.a0411.UseVisualStyleBackColor = True
        'a0410
        Me.a0410.Location = New System.Drawing.Point(416, 138)
        Me.a0410.Name = "a0410"
        Me.a0410.Size = New System.Drawing.Size(32, 32)
        Me.a0410.TabIndex = 57
        Me.a0410.UseVisualStyleBackColor = True
        'a0409
        Me.a0409.Location = New System.Drawing.Point(378, 138)
        Me.a0409.Name = "a0409"
        Me.a0409.Size = New System.Drawing.Size(32, 32)
        Me.a0409.TabIndex = 56
        Me.a0409.UseVisualStyleBackColor = True
        'a0408
        Me.a0408.Location = New System.Drawing.Point(340, 138)
        Me.a0408.Name = "a0408"
        Me.a0408.Size = New System.Drawing.Size(32, 32)
        Me.a0408.TabIndex = 55
        Me.a0408.UseVisualStyleBackColor = True
        'a0407
        Me.a0407.Location = New System.Drawing.Point(302, 138)
        Me.a0407.Name = "a0407"
        Me.a0407.Size = New System.Drawing.Size(32, 32)
        Me.a0407.TabIndex = 54
        Me.a0407.UseVisualStyleBackColor = True
        'a0406
        Me.a0406.Location = New System.Drawing.Point(264, 138)
        Me.a0406.Name = "a0406"
        Me.a0406.Size = New System.Drawing.Size(32, 32)
        Me.a0406.TabIndex = 53
        Me.a0406.UseVisualStyleBackColor = True
        'a0405
        Me.a0405.Location = New System.Drawing.Point(226, 138)
        Me.a0405.Name = "a0405"
        Me.a0405.Size = New System.Drawing.Size(32, 32)
        Me.a0405.TabIndex = 52
        Me.a0405.UseVisualStyleBackColor = True
        'a0404
        Me.a0404.Location = New System.Drawing.Point(188, 138)
        Me.a0404.Name = "a0404"
        Me.a0404.Size = New System.Drawing.Size(32, 32)
        Me.a0404.TabIndex = 51
        Me.a0404.UseVisualStyleBackColor = True
        'a0403
        Me.a0403.Location = New System.Drawing.Point(150, 138)
        Me.a0403.Name = "a0403"
        Me.a0403.Size = New System.Drawing.Size(32, 32)
        Me.a0403.TabIndex = 50
        Me.a0403.UseVisualStyleBackColor = True
        'a0402
        Me.a0402.Location = New System.Drawing.Point(112, 138)
        Me.a0402.Name = "a0402"
        Me.a0402.Size = New System.Drawing.Size(32, 32)
        Me.a0402.TabIndex = 49
        Me.a0402.UseVisualStyleBackColor = True
        'a0401
        Me.a0401.Location = New System.Drawing.Point(74, 138)
        Me.a0401.Name = "a0401"
        Me.a0401.Size = New System.Drawing.Size(32, 32)
        Me.a0401.TabIndex = 48
        Me.a0401.UseVisualStyleBackColor = True
        'a0516
        Me.a0516.Location = New System.Drawing.Point(644, 176)
        Me.a0516.Name = "a0516"
        Me.a0516.Size = New System.Drawing.Size(32, 32)
        Me.a0516.TabIndex = 79
        Me.a0516.UseVisualStyleBackColor = True
        'a0515
        Me.a0515.Location = New System.Drawing.Point(606, 176)
        Me.a0515.Name = "a0515"
        Me.a0515.Size = New System.Drawing.Size(32, 32)
        Me.a0515.TabIndex = 78
        Me.a0515.UseVisualStyleBackColor = True
        'a0514
        Me.a0514.Location = New System.Drawing.Point(568, 176)
        Me.a0514.Name = "a0514"
        Me.a0514.Size = New System.Drawing.Size(32, 32)
        Me.a0514.TabIndex = 77
        Me.a0514.UseVisualStyleBackColor = True
        'a0513
        Me.a0513.Location = New System.Drawing.Point(530, 176)
        Me.a0513.Name = "a0513"
        Me.a0513.Size = New System.Drawing.Size(32, 32)
        Me.a0513.TabIndex = 76
        Me.a0513.UseVisualStyleBackColor = True
        'a0512
        Me.a0512.Location = New System.Drawing.Point(492, 176)
        Me.a0512.Name = "a0512"
        Me.a0512.Size = New System.Drawing.Size(32, 32)
        Me.a0512.TabIndex = 75
        Me.a0512.UseVisualStyleBackColor = True
        'a0511
        Me.a0511.Location = New System.Drawing.Point(454, 176)
        Me.a0511.Name = "a0511"
        Me.a0511.Size = New System.Drawing.Size(32, 32)
        Me.a0511.TabIndex = 74
        Me.a0511.UseVisualStyleBackColor = True
        'a0510
        Me.a0510.Location = New System.Drawing.Point(416, 176)
        Me.a0510.Name = "a0510"
        Me.a0510.Size = New System.Drawing.Size(32, 32)
        Me.a0510.TabIndex = 73
        Me.a0510.UseVisualStyleBackColor = True
        'a0509
        Me.a0509.Location = New System.Drawing.Point(378, 176)
        Me.a0509.Name = "a0509"
        Me.a0509.Size = New System.Drawing.Size(32, 32)
        Me.a0509.TabIndex = 72
        Me.a0509.UseVisualStyleBackColor = True
        'a0508
        Me.a0508.Location = New System.Drawing.Point(340, 176)
        Me.a0508.Name = "a0508"
        Me.a0508.Size = New System.Drawing.Size(32, 32)
        Me.a0508.TabIndex = 71
        Me.a0508.UseVisualStyleBackColor = True
        'a0507
        Me.a0507.Location = New System.Drawing.Point(302, 176)
        Me.a0507.Name = "a0507"
        Me.a0507.Size = New System.Drawing.Size(32, 32)
        Me.a0507.TabIndex = 70
        Me.a0507.UseVisualStyleBackColor = True
        'a0506
        Me.a0506.Location = New System.Drawing.Point(264, 176)
        Me.a0506.Name = "a0506"
        Me.a0506.Size = New System.Drawing.Size(32, 32)
        Me.a0506.TabIndex = 69
        Me.a0506.UseVisualStyleBackColor = True
        'a0505
        Me.a0505.Location = New System.Drawing.Point(226, 176)
        Me.a0505.Name = "a0505"
        Me.a0505.Size = New System.Drawing.Size(32, 32)
        Me.a0505.TabIndex = 68
        Me.a0505.UseVisualStyleBackColor = True
        'a0504
        Me.a0504.Location = New System.Drawing.Point(188, 176)
        Me.a0504.Name = "a0504"
        Me.a0504.Size = New System.Drawing.Size(32, 32)
        Me.a0504.TabIndex = 67
        Me.a0504.UseVisualStyleBackColor = True
        'a0503
        Me.a0503.Location = New System.Drawing.Point(150, 176)
        Me.a0503.Name = "a0503"
        Me.a0503.Size = New System.Drawing.Size(32, 32)
        Me.a0503.TabIndex = 66
        Me.a0503.UseVisualStyleBackColor = True
        'a0502
        Me.a0502.Location = New System.Drawing.Point(112, 176)
        Me.a0502.Name = "a0502"
        Me.a0502.Size = New System.Drawing.Size(32, 32)
        Me.a0502.TabIndex = 65
        Me.a0502.UseVisualStyleBackColor = True
        'a0501
        Me.a0501.Location = New System.Drawing.Point(74, 176)
        Me.a0501.Name = "a0501"
        Me.a0501.Size = New System.Drawing.Size(32, 32)
        Me.a0501.TabIndex = 64
        Me.a0501.UseVisualStyleBackColor = True
        'a0616
        Me.a0616.Location = New System.Drawing.Point(644, 214)
        Me.a0616.Name = "a0616"
        Me.a0616.Size = New System.Drawing.Size(32, 32)
        Me.a0616.TabIndex = 95
        Me.a0616.UseVisualStyleBackColor = True
        'a0615
        Me.a0615.Location = New System.Drawing.Point(606, 214)
        Me.a0615.Name = "a0615"
        Me.a0615.Size = New System.Drawing.Size(32, 32)
        Me.a0615.TabIndex = 94
        Me.a0615.UseVisualStyleBackColor = True
        'a0614
        Me.a0614.Location = New System.Drawing.Point(568, 214)
        Me.a0614.Name = "a0614"
        Me.a0614.Size = New System.Drawing.Size(32, 32)
        Me.a0614.TabIndex = 93
        Me.a0614.UseVisualStyleBackColor = True
        'a0613
        Me.a0613.Location = New System.Drawing.Point(530, 214)
        Me.a0613.Name = "a0613"
        Me.a0613.Size = New System.Drawing.Size(32, 32)
        Me.a0613.TabIndex = 92
        Me.a0613.UseVisualStyleBackColor = True
        'a0612
        Me.a0612.Location = New System.Drawing.Point(492, 214)
        Me.a0612.Name = "a0612"
        Me.a0612.Size = New System.Drawing.Size(32, 32)
        Me.a0612.TabIndex = 91
        Me.a0612.UseVisualStyleBackColor = True
        'a0611
        Me.a0611.Location = New System.Drawing.Point(454, 214)
        Me.a0611.Name = "a0611"
        Me.a0611.Size = New System.Drawing.Size(32, 32)
        Me.a0611.TabIndex = 90
        Me.a0611.UseVisualStyleBackColor = True
        'a0610
        Me.a0610.Location = New System.Drawing.Point(416, 214)
        Me.a0610.Name = "a0610"
        Me.a0610.Size = New System.Drawing.Size(32, 32)
        Me.a0610.TabIndex = 89
        Me.a0610.UseVisualStyleBackColor = True
        'a0609
        Me.a0609.Location = New System.Drawing.Point(378, 214)
        Me.a0609.Name = "a0609"
        Me.a0609.Size = New System.Drawing.Size(32, 32)
        Me.a0609.TabIndex = 88
        Me.a0609.UseVisualStyleBackColor = True
        'a0608
        Me.a0608.Location = New System.Drawing.Point(340, 214)
        Me.a0608.Name = "a0608"
        Me.a0608.Size = New System.Drawing.Size(32, 32)
        Me.a0608.TabIndex = 87
        Me.a0608.UseVisualStyleBackColor = True
        'a0607
        Me.a0607.Location = New System.Drawing.Point(302, 214)
        Me.a0607.Name = "a0607"
        Me.a0607.Size = New System.Drawing.Size(32, 32)
        Me.a0607.TabIndex = 86
        Me.a0607.UseVisualStyleBackColor = True
        'a0606
        Me.a0606.Location = New System.Drawing.Point(264, 214)
        Me.a0606.Name = "a0606"
        Me.a0606.Size = New System.Drawing.Size(32, 32)
        Me.a0606.TabIndex = 85
        Me.a0606.UseVisualStyleBackColor = True
        'a0605
        Me.a0605.Location = New System.Drawing.Point(226, 214)
        Me.a0605.Name = "a0605"
        Me.a0605.Size = New System.Drawing.Size(32, 32)
        Me.a0605.TabIndex = 84
        Me.a0605.UseVisualStyleBackColor = True
        'a0604
        Me.a0604.Location = New System.Drawing.Point(188, 214)
        Me.a0604.Name = "a0604"
        Me.a0604.Size = New System.Drawing.Size(32, 32)
        Me.a0604.TabIndex = 83
        Me.a0604.UseVisualStyleBackColor = True
        'a0603
        Me.a0603.Location = New System.Drawing.Point(150, 214)
        Me.a0603.Name = "a0603"
        Me.a0603.Size = New System.Drawing.Size(32, 32)
        Me.a0603.TabIndex = 82
        Me.a0603.UseVisualStyleBackColor = True
        'a0602
        Me.a0602.Location = New System.Drawing.Point(112, 214)
        Me.a0602.Name = "a0602"
        Me.a0602.Size = New System.Drawing.Size(32, 32)
        Me.a0602.TabIndex = 81
        Me.a0602.UseVisualStyleBackColor = True
        'a0601
        Me.a0601.Location = New System.Drawing.Point(74, 214)
        Me.a0601.Name = "a0601"
        Me.a0601.Size = New System.Drawing.Size(32, 32)
        Me.a0601.TabIndex = 80
        Me.a0601.UseVisualStyleBackColor = True
        'a0716
        Me.a0716.Location = New System.Drawing.Point(644, 252)
        Me.a0716.Name = "a0716"
        Me.a0716.Size = New System.Drawing.Size(32, 32)
        Me.a0716.TabIndex = 111
        Me.a0716.UseVisualStyleBackColor = True
        'a0715
        Me.a0715.Location = New System.Drawing.Point(606, 252)
        Me.a0715.Name = "a0715"
        Me.a0715.Size = New System.Drawing.Size(32, 32)
        Me.a0715.TabIndex = 110
        Me.a0715.UseVisualStyleBackColor = True
        'a0714
        Me.a0714.Location = New System.Drawing.Point(568, 252)
        Me.a0714.Name = "a0714"
        Me.a0714.Size = New System.Drawing.Size(32, 32)
        Me.a0714.TabIndex = 109
        Me.a0714.UseVisualStyleBackColor = True
        'a0713
        Me.a0713.Location = New System.Drawing.Point(530, 252)
        Me.a0713.Name = "a0713"
        Me.a0713.Size = New System.Drawing.Size(32, 32)
        Me.a0713.TabIndex = 108
        Me.a0713.UseVisualStyleBackColor = True
        'a0712
        Me.a0712.Location = New System.Drawing.Point(492, 252)
        Me.a0712.Name = "a0712"
        Me.a0712.Size = New System.Drawing.Size(32, 32)
        Me.a0712.TabIndex = 107
        Me.a0712.UseVisualStyleBackColor = True
        'a0711
        Me.a0711.Location = New System.Drawing.Point(454, 252)
        Me.a0711.Name = "a0711"
        Me.a0711.Size = New System.Drawing.Size(32, 32)
        Me.a0711.TabIndex = 106
        Me.a0711.UseVisualStyleBackColor = True
        'a0710
        Me.a0710.Location = New System.Drawing.Point(416, 252)
        Me.a0710.Name = "a0710"
        Me.a0710.Size = New System.Drawing.Size(32, 32)
        Me.a0710.TabIndex = 105
        Me.a0710.UseVisualStyleBackColor = True
        'a0709
        Me.a0709.Location = New System.Drawing.Point(378, 252)
        Me.a0709.Name = "a0709"
        Me.a0709.Size = New System.Drawing.Size(32, 32)
        Me.a0709.TabIndex = 104
        Me.a0709.UseVisualStyleBackColor = True
        'a0708
        Me.a0708.Location = New System.Drawing.Point(340, 252)
        Me.a0708.Name = "a0708"
        Me.a0708.Size = New System.Drawing.Size(32, 32)
        Me.a0708.TabIndex = 103
        Me.a0708.UseVisualStyleBackColor = True
        'a0707
        Me.a0707.Location = New System.Drawing.Point(302, 252)
        Me.a0707.Name = "a0707"
        Me.a0707.Size = New System.Drawing.Size(32, 32)
        Me.a0707.TabIndex = 102
        Me.a0707.UseVisualStyleBackColor = True
        'a0706
        Me.a0706.Location = New System.Drawing.Point(264, 252)
        Me.a0706.Name = "a0706"
        Me.a0706.Size = New System.Drawing.Size(32, 32)
        Me.a0706.TabIndex = 101
        Me.a0706.UseVisualStyleBackColor = True
        'a0705
        Me.a0705.Location = New System.Drawing.Point(226, 252)
        Me.a0705.Name = "a0705"
        Me.a0705.Size = New System.Drawing.Size(32, 32)
        Me.a0705.TabIndex = 100
        Me.a0705.UseVisualStyleBackColor = True
        'a0704
        Me.a0704.Location = New System.Drawing.Point(188, 252)
        Me.a0704.Name = "a0704"
        Me.a0704.Size = New System.Drawing.Size(32, 32)
        Me.a0704.TabIndex = 99
        Me.a0704.UseVisualStyleBackColor = True
        'a0703
        Me.a0703.Location = New System.Drawing.Point(150, 252)
        Me.a0703.Name = "a0703"
        Me.a0703.Size = New System.Drawing.Size(32, 32)
        Me.a0703.TabIndex = 98
        Me.a0703.UseVisualStyleBackColor = True
        'a0702
        Me.a0702.Location = New System.Drawing.Point(112, 252)
        Me.a0702.Name = "a0702"
        Me.a0702.Size = New System.Drawing.Size(32, 32)
        Me.a0702.TabIndex = 97
        Me.a0702.UseVisualStyleBackColor = True
        'a0701
        Me.a0701.Location = New System.Drawing.Point(74, 252)
        Me.a0701.Name = "a0701"
        Me.a0701.Size = New System.Drawing.Size(32, 32)
        Me.a0701.TabIndex = 96
        Me.a0701.UseVisualStyleBackColor = True
        'a0816
        Me.a0816.Location = New System.Drawing.Point(644, 290)
        Me.a0816.Name = "a0816"
        Me.a0816.Size = New System.Drawing.Size(32, 32)
        Me.a0816.TabIndex = 127
        Me.a0816.UseVisualStyleBackColor = True
        'a0815
        Me.a0815.Location = New System.Drawing.Point(606, 290)
        Me.a0815.Name = "a0815"
        Me.a0815.Size = New System.Drawing.Size(32, 32)
        Me.a0815.TabIndex = 126
        Me.a0815.UseVisualStyleBackColor = True
        'a0814
        Me.a0814.Location = New System.Drawing.Point(568, 290)
        Me.a0814.Name = "a0814"
        Me.a0814.Size = New System.Drawing.Size(32, 32)
        Me.a0814.TabIndex = 125
        Me.a0814.UseVisualStyleBackColor = True
        'a0813
        Me.a0813.Location = New System.Drawing.Point(530, 290)
        Me.a0813.Name = "a0813"
        Me.a0813.Size = New System.Drawing.Size(32, 32)
        Me.a0813.TabIndex = 124
        Me.a0813.UseVisualStyleBackColor = True
        'a0812
        Me.a0812.Location = New System.Drawing.Point(492, 290)
        Me.a0812.Name = "a0812"
        Me.a0812.Size = New System.Drawing.Size(32, 32)
        Me.a0812.TabIndex = 123
        Me.a0812.UseVisualStyleBackColor = True
        'a0811
        Me.a0811.Location = New System.Drawing.Point(454, 290)
        Me.a0811.Name = "a0811"
        Me.a0811.Size = New System.Drawing.Size(32, 32)
        Me.a0811.TabIndex = 122
        Me.a0811.UseVisualStyleBackColor = True
        'a0810
        Me.a0810.Location = New System.Drawing.Point(416, 290)
        Me.a0810.Name = "a0810"
        Me.a0810.Size = New System.Drawing.Size(32, 32)
        Me.a0810.TabIndex = 121
        Me.a0810.UseVisualStyleBackColor = True
        'a0809
        Me.a0809.Location = New System.Drawing.Point(378, 290)
        Me.a0809.Name = "a0809"
        Me.a0809.Size = New System.Drawing.Size(32, 32)
        Me.a0809.TabIndex = 120
        Me.a0809.UseVisualStyleBackColor = True
        'a0808
        Me.a0808.Location = New System.Drawing.Point(340, 290)
        Me.a0808.Name = "a0808"
        Me.a0808.Size = New System.Drawing.Size(32, 32)
        Me.a0808.TabIndex = 119
        Me.a0808.UseVisualStyleBackColor = True
        'a0807
        Me.a0807.Location = New System.Drawing.Point(302, 290)
        Me.a0807.Name = "a0807"
        Me.a0807.Size = New System.Drawing.Size(32, 32)
        Me.a0807.TabIndex = 118
        Me.a0807.UseVisualStyleBackColor = True
        'a0806
        Me.a0806.Location = New System.Drawing.Point(264, 290)
        Me.a0806.Name = "a0806"
        Me.a0806.Size = New System.Drawing.Size(32, 32)
        Me.a0806.TabIndex = 117
        Me.a0806.UseVisualStyleBackColor = True
        'a0805
        Me.a0805.Location = New System.Drawing.Point(226, 290)
        Me.a0805.Name = "a0805"
        Me.a0805.Size = New System.Drawing.Size(32, 32)
        Me.a0805.TabIndex = 116
        Me.a0805.UseVisualStyleBackColor = True
        'a0804
        Me.a0804.Location = New System.Drawing.Point(188, 290)
        Me.a0804.Name = "a0804"
        Me.a0804.Size = New System.Drawing.Size(32, 32)
        Me.a0804.TabIndex = 115
        Me.a0804.UseVisualStyleBackColor = True
        'a0803
        Me.a0803.Location = New System.Drawing.Point(150, 290)
        Me.a0803.Name = "a0803"
        Me.a0803.Size = New System.Drawing.Size(32, 32)
        Me.a0803.TabIndex = 114
        Me.a0803.UseVisualStyleBackColor = True
        'a0802
        Me.a0802.Location = New System.Drawing.Point(112, 290)
        Me.a0802.Name = "a0802"
        Me.a0802.Size = New System.Drawing.Size(32, 32)
        Me.a0802.TabIndex = 113
        Me.a0802.UseVisualStyleBackColor = True
        'a0801
        Me.a0801.Location = New System.Drawing.Point(74, 290)
        Me.a0801.Name = "a0801"
        Me.a0801.Size = New System.Drawing.Size(32, 32)
        Me.a0801.TabIndex = 112
        Me.a0801.UseVisualStyleBackColor = True
        'a1616
        Me.a1616.Location = New System.Drawing.Point(644, 594)
        Me.a1616.Name = "a1616"
        Me.a1616.Size = New System.Drawing.Size(32, 32)
        Me.a1616.TabIndex = 255
        Me.a1616.UseVisualStyleBackColor = True
        'a1615
        Me.a1615.Location = New System.Drawing.Point(606, 594)
        Me.a1615.Name = "a1615"
        Me.a1615.Size = New System.Drawing.Size(32, 32)
        Me.a1615.TabIndex = 254
        Me.a1615.UseVisualStyleBackColor = True
        'a1614
        Me.a1614.Location = New System.Drawing.Point(568, 594)
        Me.a1614.Name = "a1614"
        Me.a1614.Size = New System.Drawing.Size(32, 32)
        Me.a1614.TabIndex = 253
        Me.a1614.UseVisualStyleBackColor = True
        'a1613
        Me.a1613.Location = New System.Drawing.Point(530, 594)
        Me.a1613.Name = "a1613"
        Me.a1613.Size = New System.Drawing.Size(32, 32)
        Me.a1613.TabIndex = 252
        Me.a1613.UseVisualStyleBackColor = True
        'a1612
        Me.a1612.Location = New System.Drawing.Point(492, 594)
        Me.a1612.Name = "a1612"
        Me.a1612.Size = New System.Drawing.Size(32, 32)
        Me.a1612.TabIndex = 251
        Me.a1612.UseVisualStyleBackColor = True
        'a1611
        Me.a1611.Location = New System.Drawing.Point(454, 594)
        Me.a1611.Name = "a1611"
        Me.a1611.Size = New System.Drawing.Size(32, 32)
        Me.a1611.TabIndex = 250
        Me.a1611.UseVisualStyleBackColor = True
        'a1610
        Me.a1610.Location = New System.Drawing.Point(416, 594)
        Me.a1610.Name = "a1610"
        Me.a1610.Size = New System.Drawing.Size(32, 32)
        Me.a1610.TabIndex = 249
        Me.a1610.UseVisualStyleBackColor = True
        'a1609
        Me.a1609.Location = New System.Drawing.Point(378, 594)
        Me.a1609.Name = "a1609"
        Me.a1609.Size = New System.Drawing.Size(32, 32)
        Me.a1609.TabIndex = 248
        Me.a1609.UseVisualStyleBackColor = True
        'a1608
        Me.a1608.Location = New System.Drawing.Point(340, 594)
        Me.a1608.Name = "a1608"
        Me.a1608.Size = New System.Drawing.Size(32, 32)
        Me.a1608.TabIndex = 247
        Me.a1608.UseVisualStyleBackColor = True
        'a1607
        Me.a1607.Location = New System.Drawing.Point(302, 594)
        Me.a1607.Name = "a1607"
        Me.a1607.Size = New System.Drawing.Size(32, 32)
        Me.a1607.TabIndex = 246
        Me.a1607.UseVisualStyleBackColor = True
        'a1606
        Me.a1606.Location = New System.Drawing.Point(264, 594)
        Me.a1606.Name = "a1606"
        Me.a1606.Size = New System.Drawing.Size(32, 32)
        Me.a1606.TabIndex = 245
        Me.a1606.UseVisualStyleBackColor = True
        'a1605
        Me.a1605.Location = New System.Drawing.Point(226, 594)
        Me.a1605.Name = "a1605"
        Me.a1605.Size = New System.Drawing.Size(32, 32)
        Me.a1605.TabIndex = 244
        Me.a1605.UseVisualStyleBackColor = True
        'a1604
        Me.a1604.Location = New System.Drawing.Point(188, 594)
        Me.a1604.Name = "a1604"
        Me.a1604.Size = New System.Drawing.Size(32, 32)
        Me.a1604.TabIndex = 243
        Me.a1604.UseVisualStyleBackColor = True
        'a1603
        Me.a1603.Location = New System.Drawing.Point(150, 594)
        Me.a1603.Name = "a1603"
        Me.a1603.Size = New System.Drawing.Size(32, 32)
        Me.a1603.TabIndex = 242
        Me.a1603.UseVisualStyleBackColor = True
        'a1602
        Me.a1602.Location = New System.Drawing.Point(112, 594)
        Me.a1602.Name = "a1602"
        Me.a1602.Size = New System.Drawing.Size(32, 32)
        Me.a1602.TabIndex = 241
        Me.a1602.UseVisualStyleBackColor = True
        'a1601
        Me.a1601.Location = New System.Drawing.Point(74, 594)
        Me.a1601.Name = "a1601"
        Me.a1601.Size = New System.Drawing.Size(32, 32)
        Me.a1601.TabIndex = 240
        Me.a1601.UseVisualStyleBackColor = True
        'a1516
        Me.a1516.Location = New System.Drawing.Point(644, 556)
        Me.a1516.Name = "a1516"
        Me.a1516.Size = New System.Drawing.Size(32, 32)
        Me.a1516.TabIndex = 239
        Me.a1516.UseVisualStyleBackColor = True
        'a1515
        Me.a1515.Location = New System.Drawing.Point(606, 556)
        Me.a1515.Name = "a1515"
        Me.a1515.Size = New System.Drawing.Size(32, 32)
        Me.a1515.TabIndex = 238
        Me.a1515.UseVisualStyleBackColor = True
        'a1514
        Me.a1514.Location = New System.Drawing.Point(568, 556)
        Me.a1514.Name = "a1514"
        Me.a1514.Size = New System.Drawing.Size(32, 32)
        Me.a1514.TabIndex = 237
        Me.a1514.UseVisualStyleBackColor = True
        'a1513
        Me.a1513.Location = New System.Drawing.Point(530, 556)
        Me.a1513.Name = "a1513"
        Me.a1513.Size = New System.Drawing.Size(32, 32)
        Me.a1513.TabIndex = 236
        Me.a1513.UseVisualStyleBackColor = True
        'a1512
        Me.a1512.Location = New System.Drawing.Point(492, 556)
        Me.a1512.Name = "a1512"
        Me.a1512.Size = New System.Drawing.Size(32, 32)
        Me.a1512.TabIndex = 235
        Me.a1512.UseVisualStyleBackColor = True
        'a1511
        Me.a1511.Location = New System.Drawing.Point(454, 556)
        Me.a1511.Name = "a1511"
        Me.a1511.Size = New System.Drawing.Size(32, 32)
        Me.a1511.TabIndex = 234
        Me.a1511.UseVisualStyleBackColor = True
        'a1510
        Me.a1510.Location = New System.Drawing.Point(416, 556)
        Me.a1510.Name = "a1510"
        Me.a1510.Size = New System.Drawing.Size(32, 32)
        Me.a1510.TabIndex = 233
        Me.a1510.UseVisualStyleBackColor = True
        'a1509
        Me.a1509.Location = New System.Drawing.Point(378, 556)
        Me.a1509.Name = "a1509"
        Me.a1509.Size = New System.Drawing.Size(32, 32)
        Me.a1509.TabIndex = 232
        Me.a1509.UseVisualStyleBackColor = True
        'a1508
        Me.a1508.Location = New System.Drawing.Point(340, 556)
        Me.a1508.Name = "a1508"
        Me.a1508.Size = New System.Drawing.Size(32, 32)
        Me.a1508.TabIndex = 231
        Me.a1508.UseVisualStyleBackColor = True
        'a1507
        Me.a1507.Location = New System.Drawing.Point(302, 556)
        Me.a1507.Name = "a1507"
        Me.a1507.Size = New System.Drawing.Size(32, 32)
        Me.a1507.TabIndex = 230
        Me.a1507.UseVisualStyleBackColor = True
        'a1506
        Me.a1506.Location = New System.Drawing.Point(264, 556)
        Me.a1506.Name = "a1506"
        Me.a1506.Size = New System.Drawing.Size(32, 32)
        Me.a1506.TabIndex = 229
        Me.a1506.UseVisualStyleBackColor = True
        'a1505
        Me.a1505.Location = New System.Drawing.Point(226, 556)
        Me.a1505.Name = "a1505"
        Me.a1505.Size = New System.Drawing.Size(32, 32)
        Me.a1505.TabIndex = 228
        Me.a1505.UseVisualStyleBackColor = True
        'a1504
        Me.a1504.Location = New System.Drawing.Point(188, 556)
        Me.a1504.Name = "a1504"
        Me.a1504.Size = New System.Drawing.Size(32, 32)
        Me.a1504.TabIndex = 227
        Me.a1504.UseVisualStyleBackColor = True
        'a1503
        Me.a1503.Location = New System.Drawing.Point(150, 556)
        Me.a1503.Name = "a1503"
        Me.a1503.Size = New System.Drawing.Size(32, 32)
        Me.a1503.TabIndex = 226
        Me.a1503.UseVisualStyleBackColor = True
        'a1502
        Me.a1502.Location = New System.Drawing.Point(112, 556)
        Me.a1502.Name = "a1502"
        Me.a1502.Size = New System.Drawing.Size(32, 32)
        Me.a1502.TabIndex = 225
        Me.a1502.UseVisualStyleBackColor = True
        'a1501
        Me.a1501.Location = New System.Drawing.Point(74, 556)
        Me.a1501.Name = "a1501"
        Me.a1501.Size = New System.Drawing.Size(32, 32)
        Me.a1501.TabIndex = 224
        Me.a1501.UseVisualStyleBackColor = True
        'a1416
        Me.a1416.Location = New System.Drawing.Point(644, 518)
        Me.a1416.Name = "a1416"
        Me.a1416.Size = New System.Drawing.Size(32, 32)
        Me.a1416.TabIndex = 223
        Me.a1416.UseVisualStyleBackColor = True
        'a1415
        Me.a1415.Location = New System.Drawing.Point(606, 518)
        Me.a1415.Name = "a1415"
        Me.a1415.Size = New System.Drawing.Size(32, 32)
        Me.a1415.TabIndex = 222
        Me.a1415.UseVisualStyleBackColor = True
        'a1414
        Me.a1414.Location = New System.Drawing.Point(568, 518)
        Me.a1414.Name = "a1414"
        Me.a1414.Size = New System.Drawing.Size(32, 32)
        Me.a1414.TabIndex = 221
        Me.a1414.UseVisualStyleBackColor = True
        'a1413
        Me.a1413.Location = New System.Drawing.Point(530, 518)
        Me.a1413.Name = "a1413"
        Me.a1413.Size = New System.Drawing.Size(32, 32)
        Me.a1413.TabIndex = 220
        Me.a1413.UseVisualStyleBackColor = True
        'a1412
        Me.a1412.Location = New System.Drawing.Point(492, 518)
        Me.a1412.Name = "a1412"
        Me.a1412.Size = New System.Drawing.Size(32, 32)
        Me.a1412.TabIndex = 219
        Me.a1412.UseVisualStyleBackColor = True
        'a1411
        Me.a1411.Location = New System.Drawing.Point(454, 518)
        Me.a1411.Name = "a1411"
        Me.a1411.Size = New System.Drawing.Size(32, 32)
        Me.a1411.TabIndex = 218
        Me.a1411.UseVisualStyleBackColor = True
        'a1410
        Me.a1410.Location = New System.Drawing.Point(416, 518)
        Me.a1410.Name = "a1410"
        Me.a1410.Size = New System.Drawing.Size(32, 32)
        Me.a1410.TabIndex = 217
        Me.a1410.UseVisualStyleBackColor = True
        'a1409
        Me.a1409.Location = New System.Drawing.Point(378, 518)
        Me.a1409.Name = "a1409"
        Me.a1409.Size = New System.Drawing.Size(32, 32)
        Me.a1409.TabIndex = 216
        Me.a1409.UseVisualStyleBackColor = True
        'a1408
        Me.a1408.Location = New System.Drawing.Point(340, 518)
        Me.a1408.Name = "a1408"
        Me.a1408.Size = New System.Drawing.Size(32, 32)
        Me.a1408.TabIndex = 215
        Me.a1408.UseVisualStyleBackColor = True
        'a1407
        Me.a1407.Location = New System.Drawing.Point(302, 518)
        Me.a1407.Name = "a1407"
        Me.a1407.Size = New System.Drawing.Size(32, 32)
        Me.a1407.TabIndex = 214
        Me.a1407.UseVisualStyleBackColor = True
        'a1406
        Me.a1406.Location = New System.Drawing.Point(264, 518)
        Me.a1406.Name = "a1406"
        Me.a1406.Size = New System.Drawing.Size(32, 32)
        Me.a1406.TabIndex = 213
        Me.a1406.UseVisualStyleBackColor = True
        'a1405
        Me.a1405.Location = New System.Drawing.Point(226, 518)
        Me.a1405.Name = "a1405"
        Me.a1405.Size = New System.Drawing.Size(32, 32)
        Me.a1405.TabIndex = 212
        Me.a1405.UseVisualStyleBackColor = True
        'a1404
        Me.a1404.Location = New System.Drawing.Point(188, 518)
        Me.a1404.Name = "a1404"
        Me.a1404.Size = New System.Drawing.Size(32, 32)
        Me.a1404.TabIndex = 211
        Me.a1404.UseVisualStyleBackColor = True
        'a1403
        Me.a1403.Location = New System.Drawing.Point(150, 518)
        Me.a1403.Name = "a1403"
        Me.a1403.Size = New System.Drawing.Size(32, 32)
        Me.a1403.TabIndex = 210
        Me.a1403.UseVisualStyleBackColor = True
        'a1402
        Me.a1402.Location = New System.Drawing.Point(112, 518)
        Me.a1402.Name = "a1402"
        Me.a1402.Size = New System.Drawing.Size(32, 32)
        Me.a1402.TabIndex = 209
        Me.a1402.UseVisualStyleBackColor = True
        'a1401
        Me.a1401.Location = New System.Drawing.Point(74, 518)
        Me.a1401.Name = "a1401"
        Me.a1401.Size = New System.Drawing.Size(32, 32)
        Me.a1401.TabIndex = 208
        Me.a1401.UseVisualStyleBackColor = True
        'a1316
        Me.a1316.Location = New System.Drawing.Point(644, 480)
        Me.a1316.Name = "a1316"
        Me.a1316.Size = New System.Drawing.Size(32, 32)
        Me.a1316.TabIndex = 207
        Me.a1316.UseVisualStyleBackColor = True
        'a1315
        Me.a1315.Location = New System.Drawing.Point(606, 480)
        Me.a1315.Name = "a1315"
        Me.a1315.Size = New System.Drawing.Size(32, 32)
        Me.a1315.TabIndex = 206
        Me.a1315.UseVisualStyleBackColor = True
        'a1314
        Me.a1314.Location = New System.Drawing.Point(568, 480)
        Me.a1314.Name = "a1314"
        Me.a1314.Size = New System.Drawing.Size(32, 32)
        Me.a1314.TabIndex = 205
        Me.a1314.UseVisualStyleBackColor = True
        'a1313
        Me.a1313.Location = New System.Drawing.Point(530, 480)
        Me.a1313.Name = "a1313"
        Me.a1313.Size = New System.Drawing.Size(32, 32)
        Me.a1313.TabIndex = 204
        Me.a1313.UseVisualStyleBackColor = True
        'a1312
        Me.a1312.Location = New System.Drawing.Point(492, 480)
        Me.a1312.Name = "a1312"
        Me.a1312.Size = New System.Drawing.Size(32, 32)
        Me.a1312.TabIndex = 203
        Me.a1312.UseVisualStyleBackColor = True
        'a1311
        Me.a1311.Location = New System.Drawing.Point(454, 480)
        Me.a1311.Name = "a1311"
        Me.a1311.Size = New System.Drawing.Size(32, 32)
        Me.a1311.TabIndex = 202
        Me.a1311.UseVisualStyleBackColor = True
        'a1310
        Me.a1310.Location = New System.Drawing.Point(416, 480)
        Me.a1310.Name = "a1310"
        Me.a1310.Size = New System.Drawing.Size(32, 32)
        Me.a1310.TabIndex = 201
        Me.a1310.UseVisualStyleBackColor = True
        'a1309
        Me.a1309.Location = New System.Drawing.Point(378, 480)
        Me.a1309.Name = "a1309"
        Me.a1309.Size = New System.Drawing.Size(32, 32)
        Me.a1309.TabIndex = 200
        Me.a1309.UseVisualStyleBackColor = True
        'a1308
        Me.a1308.Location = New System.Drawing.Point(340, 480)
        Me.a1308.Name = "a1308"
        Me.a1308.Size = New System.Drawing.Size(32, 32)
        Me.a1308.TabIndex = 199
        Me.a1308.UseVisualStyleBackColor = True
        'a1307
        Me.a1307.Location = New System.Drawing.Point(302, 480)
        Me.a1307.Name = "a1307"
        Me.a1307.Size = New System.Drawing.Size(32, 32)
        Me.a1307.TabIndex = 198
        Me.a1307.UseVisualStyleBackColor = True
        'a1306
        Me.a1306.Location = New System.Drawing.Point(264, 480)
        Me.a1306.Name = "a1306"
        Me.a1306.Size = New System.Drawing.Size(32, 32)
        Me.a1306.TabIndex = 197
        Me.a1306.UseVisualStyleBackColor = True
        'a1305
        Me.a1305.Location = New System.Drawing.Point(226, 480)
        Me.a1305.Name = "a1305"
        Me.a1305.Size = New System.Drawing.Size(32, 32)
        Me.a1305.TabIndex = 196
        Me.a1305.UseVisualStyleBackColor = True
        'a1304
        Me.a1304.Location = New System.Drawing.Point(188, 480)
        Me.a1304.Name = "a1304"
        Me.a1304.Size = New System.Drawing.Size(32, 32)
        Me.a1304.TabIndex = 195
        Me.a1304.UseVisualStyleBackColor = True
        'a1303
        Me.a1303.Location = New System.Drawing.Point(150, 480)
        Me.a1303.Name = "a1303"
        Me.a1303.Size = New System.Drawing.Size(32, 32)
        Me.a1303.TabIndex = 194
        Me.a1303.UseVisualStyleBackColor = True
        'a1302
        Me.a1302.Location = New System.Drawing.Point(112, 480)
        Me.a1302.Name = "a1302"
        Me.a1302.Size = New System.Drawing.Size(32, 32)
        Me.a1302.TabIndex = 193
        Me.a1302.UseVisualStyleBackColor = True
        'a1301
        Me.a1301.Location = New System.Drawing.Point(74, 480)
        Me.a1301.Name = "a1301"
        Me.a1301.Size = New System.Drawing.Size(32, 32)
        Me.a1301.TabIndex = 192
        Me.a1301.UseVisualStyleBackColor = True
        'a1216
        Me.a1216.Location = New System.Drawing.Point(644, 442)
        Me.a1216.Name = "a1216"
        Me.a1216.Size = New System.Drawing.Size(32, 32)
        Me.a1216.TabIndex = 191
        Me.a1216.UseVisualStyleBackColor = True
        'a1215
        Me.a1215.Location = New System.Drawing.Point(606, 442)
        Me.a1215.Name = "a1215"
        Me.a1215.Size = New System.Drawing.Size(32, 32)
        Me.a1215.TabIndex = 190
        Me.a1215.UseVisualStyleBackColor = True
        'a1214
        Me.a1214.Location = New System.Drawing.Point(568, 442)
        Me.a1214.Name = "a1214"
        Me.a1214.Size = New System.Drawing.Size(32, 32)
        Me.a1214.TabIndex = 189
        Me.a1214.UseVisualStyleBackColor = True
        'a1213
        Me.a1213.Location = New System.Drawing.Point(530, 442)
        Me.a1213.Name = "a1213"
        Me.a1213.Size = New System.Drawing.Size(32, 32)
        Me.a1213.TabIndex = 188
        Me.a1213.UseVisualStyleBackColor = True
        'a1212
        Me.a1212.Location = New System.Drawing.Point(492, 442)
        Me.a1212.Name = "a1212"
        Me.a1212.Size = New System.Drawing.Size(32, 32)
        Me.a1212.TabIndex = 187
        Me.a1212.UseVisualStyleBackColor = True
        'a1211
        Me.a1211.Location = New System.Drawing.Point(454, 442)
        Me.a1211.Name = "a1211"
        Me.a1211.Size = New System.Drawing.Size(32, 32)
        Me.a1211.TabIndex = 186
        Me.a1211.UseVisualStyleBackColor = True
        'a1210
        Me.a1210.Location = New System.Drawing.Point(416, 442)
        Me.a1210.Name = "a1210"
        Me.a1210.Size = New System.Drawing.Size(32, 32)
        Me.a1210.TabIndex = 185
        Me.a1210.UseVisualStyleBackColor = True
        'a1209
        Me.a1209.Location = New System.Drawing.Point(378, 442)
        Me.a1209.Name = "a1209"
        Me.a1209.Size = New System.Drawing.Size(32, 32)
        Me.a1209.TabIndex = 184
        Me.a1209.UseVisualStyleBackColor = True
        'a1208
        Me.a1208.Location = New System.Drawing.Point(340, 442)
        Me.a1208.Name = "a1208"
        Me.a1208.Size = New System.Drawing.Size(32, 32)
        Me.a1208.TabIndex = 183
        Me.a1208.UseVisualStyleBackColor = True
        'a1207
        Me.a1207.Location = New System.Drawing.Point(302, 442)
        Me.a1207.Name = "a1207"
        Me.a1207.Size = New System.Drawing.Size(32, 32)
        Me.a1207.TabIndex = 182
        Me.a1207.UseVisualStyleBackColor = True
        'a1206
        Me.a1206.Location = New System.Drawing.Point(264, 442)
        Me.a1206.Name = "a1206"
        Me.a1206.Size = New System.Drawing.Size(32, 32)
        Me.a1206.TabIndex = 181
        Me.a1206.UseVisualStyleBackColor = True
        'a1205
        Me.a1205.Location = New System.Drawing.Point(226, 442)
        Me.a1205.Name = "a1205"
        Me.a1205.Size = New System.Drawing.Size(32, 32)
        Me.a1205.TabIndex = 180
        Me.a1205.UseVisualStyleBackColor = True
        'a1204
        Me.a1204.Location = New System.Drawing.Point(188, 442)
        Me.a1204.Name = "a1204"
        Me.a1204.Size = New System.Drawing.Size(32, 32)
        Me.a1204.TabIndex = 179
        Me.a1204.UseVisualStyleBackColor = True
        'a1203
        Me.a1203.Location = New System.Drawing.Point(150, 442)
        Me.a1203.Name = "a1203"
        Me.a1203.Size = New System.Drawing.Size(32, 32)
        Me.a1203.TabIndex = 178
        Me.a1203.UseVisualStyleBackColor = True
        'a1202
        Me.a1202.Location = New System.Drawing.Point(112, 442)
        Me.a1202.Name = "a1202"
        Me.a1202.Size = New System.Drawing.Size(32, 32)
        Me.a1202.TabIndex = 177
        Me.a1202.UseVisualStyleBackColor = True
        'a1201
        Me.a1201.Location = New System.Drawing.Point(74, 442)
        Me.a1201.Name = "a1201"
        Me.a1201.Size = New System.Drawing.Size(32, 32)
        Me.a1201.TabIndex = 176
        Me.a1201.UseVisualStyleBackColor = True
        'a1116
        Me.a1116.Location = New System.Drawing.Point(644, 404)
        Me.a1116.Name = "a1116"
        Me.a1116.Size = New System.Drawing.Size(32, 32)
        Me.a1116.TabIndex = 175
        Me.a1116.UseVisualStyleBackColor = True
        'a1115
        Me.a1115.Location = New System.Drawing.Point(606, 404)
        Me.a1115.Name = "a1115"
        Me.a1115.Size = New System.Drawing.Size(32, 32)
        Me.a1115.TabIndex = 174
        Me.a1115.UseVisualStyleBackColor = True
        'a1114
        Me.a1114.Location = New System.Drawing.Point(568, 404)
        Me.a1114.Name = "a1114"
        Me.a1114.Size = New System.Drawing.Size(32, 32)
        Me.a1114.TabIndex = 173
        Me.a1114.UseVisualStyleBackColor = True
        'a1113
        Me.a1113.Location = New System.Drawing.Point(530, 404)
        Me.a1113.Name = "a1113"
        Me.a1113.Size = New System.Drawing.Size(32, 32)
        Me.a1113.TabIndex = 172
        Me.a1113.UseVisualStyleBackColor = True
        'a1112
        Me.a1112.Location = New System.Drawing.Point(492, 404)
        Me.a1112.Name = "a1112"
        Me.a1112.Size = New System.Drawing.Size(32, 32)
        Me.a1112.TabIndex = 171
        Me.a1112.UseVisualStyleBackColor = True
        'a1111
        Me.a1111.Location = New System.Drawing.Point(454, 404)
        Me.a1111.Name = "a1111"
        Me.a1111.Size = New System.Drawing.Size(32, 32)
        Me.a1111.TabIndex = 170
        Me.a1111.UseVisualStyleBackColor = True
        'a1110
        Me.a1110.Location = New System.Drawing.Point(416, 404)
        Me.a1110.Name = "a1110"
        Me.a1110.Size = New System.Drawing.Size(32, 32)
        Me.a1110.TabIndex = 169
        Me.a1110.UseVisualStyleBackColor = True
        'a1109
        Me.a1109.Location = New System.Drawing.Point(378, 404)
        Me.a1109.Name = "a1109"
        Me.a1109.Size = New System.Drawing.Size(32, 32)
        Me.a1109.TabIndex = 168
        Me.a1109.UseVisualStyleBackColor = True
        'a1108
        Me.a1108.Location = New System.Drawing.Point(340, 404)
        Me.a1108.Name = "a1108"
        Me.a1108.Size = New System.Drawing.Size(32, 32)
        Me.a1108.TabIndex = 167
        Me.a1108.UseVisualStyleBackColor = True
        'a1107
        Me.a1107.Location = New System.Drawing.Point(302, 404)
        Me.a1107.Name = "a1107"
        Me.a1107.Size = New System.Drawing.Size(32, 32)
        Me.a1107.TabIndex = 166
        Me.a1107.UseVisualStyleBackColor = True
        'a1106
        Me.a1106.Location = New System.Drawing.Point(264, 404)
        Me.a1106.Name = "a1106"
        Me.a1106.Size = New System.Drawing.Size(32, 32)
        Me.a1106.TabIndex = 165
        Me.a1106.UseVisualStyleBackColor = True
        'a1105
        Me.a1105.Location = New System.Drawing.Point(226, 404)
        Me.a1105.Name = "a1105"
        Me.a1105.Size = New System.Drawing.Size(32, 32)
        Me.a1105.TabIndex = 164
        Me.a1105.UseVisualStyleBackColor = True
        'a1104
        Me.a1104.Location = New System.Drawing.Point(188, 404)
        Me.a1104.Name = "a1104"
        Me.a1104.Size = New System.Drawing.Size(32, 32)
        Me.a1104.TabIndex = 163
        Me.a1104.UseVisualStyleBackColor = True
        'a1103
        Me.a1103.Location = New System.Drawing.Point(150, 404)
        Me.a1103.Name = "a1103"
        Me.a1103.Size = New System.Drawing.Size(32, 32)
        Me.a1103.TabIndex = 162
        Me.a1103.UseVisualStyleBackColor = True
        'a1102
        Me.a1102.Location = New System.Drawing.Point(112, 404)
        Me.a1102.Name = "a1102"
        Me.a1102.Size = New System.Drawing.Size(32, 32)
        Me.a1102.TabIndex = 161
        Me.a1102.UseVisualStyleBackColor = True
        'a1101
        Me.a1101.Location = New System.Drawing.Point(74, 404)
        Me.a1101.Name = "a1101"
        Me.a1101.Size = New System.Drawing.Size(32, 32)
        Me.a1101.TabIndex = 160
        Me.a1101.UseVisualStyleBackColor = True
        'a1016
        Me.a1016.Location = New System.Drawing.Point(644, 366)
        Me.a1016.Name = "a1016"
        Me.a1016.Size = New System.Drawing.Size(32, 32)
        Me.a1016.TabIndex = 159
        Me.a1016.UseVisualStyleBackColor = True
        'a1015
        Me.a1015.Location = New System.Drawing.Point(606, 366)
        Me.a1015.Name = "a1015"
        Me.a1015.Size = New System.Drawing.Size(32, 32)
        Me.a1015.TabIndex = 158
        Me.a1015.UseVisualStyleBackColor = True
        'a1014
        Me.a1014.Location = New System.Drawing.Point(568, 366)
        Me.a1014.Name = "a1014"
        Me.a1014.Size = New System.Drawing.Size(32, 32)
        Me.a1014.TabIndex = 157
        Me.a1014.UseVisualStyleBackColor = True
        'a1013
        Me.a1013.Location = New System.Drawing.Point(530, 366)
        Me.a1013.Name = "a1013"
        Me.a1013.Size = New System.Drawing.Size(32, 32)
        Me.a1013.TabIndex = 156
        Me.a1013.UseVisualStyleBackColor = True
        'a1012
        Me.a1012.Location = New System.Drawing.Point(492, 366)
        Me.a1012.Name = "a1012"
        Me.a1012.Size = New System.Drawing.Size(32, 32)
        Me.a1012.TabIndex = 155
        Me.a1012.UseVisualStyleBackColor = True
        'a1011
        Me.a1011.Location = New System.Drawing.Point(454, 366)
        Me.a1011.Name = "a1011"
        Me.a1011.Size = New System.Drawing.Size(32, 32)
        Me.a1011.TabIndex = 154
        Me.a1011.UseVisualStyleBackColor = True
        'a1010
        Me.a1010.Location = New System.Drawing.Point(416, 366)
        Me.a1010.Name = "a1010"
        Me.a1010.Size = New System.Drawing.Size(32, 32)
        Me.a1010.TabIndex = 153
        Me.a1010.UseVisualStyleBackColor = True
        'a1009
        Me.a1009.Location = New System.Drawing.Point(378, 366)
        Me.a1009.Name = "a1009"
        Me.a1009.Size = New System.Drawing.Size(32, 32)
        Me.a1009.TabIndex = 152
        Me.a1009.UseVisualStyleBackColor = True
        'a1008
        Me.a1008.Location = New System.Drawing.Point(340, 366)
        Me.a1008.Name = "a1008"
        Me.a1008.Size = New System.Drawing.Size(32, 32)
        Me.a1008.TabIndex = 151
        Me.a1008.UseVisualStyleBackColor = True
        'a1007
        Me.a1007.Location = New System.Drawing.Point(302, 366)
        Me.a1007.Name = "a1007"
        Me.a1007.Size = New System.Drawing.Size(32, 32)
        Me.a1007.TabIndex = 150
        Me.a1007.UseVisualStyleBackColor = True
        'a1006
        Me.a1006.Location = New System.Drawing.Point(264, 366)
        Me.a1006.Name = "a1006"
        Me.a1006.Size = New System.Drawing.Size(32, 32)
        Me.a1006.TabIndex = 149
        Me.a1006.UseVisualStyleBackColor = True
        'a1005
        Me.a1005.Location = New System.Drawing.Point(226, 366)
        Me.a1005.Name = "a1005"
        Me.a1005.Size = New System.Drawing.Size(32, 32)
        Me.a1005.TabIndex = 148
        Me.a1005.UseVisualStyleBackColor = True
        'a1004
        Me.a1004.Location = New System.Drawing.Point(188, 366)
        Me.a1004.Name = "a1004"
        Me.a1004.Size = New System.Drawing.Size(32, 32)
        Me.a1004.TabIndex = 147
        Me.a1004.UseVisualStyleBackColor = True
        'a1003
        Me.a1003.Location = New System.Drawing.Point(150, 366)
        Me.a1003.Name = "a1003"
        Me.a1003.Size = New System.Drawing.Size(32, 32)
        Me.a1003.TabIndex = 146
        Me.a1003.UseVisualStyleBackColor = True
        'a1002
        Me.a1002.Location = New System.Drawing.Point(112, 366)
        Me.a1002.Name = "a1002"
        Me.a1002.Size = New System.Drawing.Size(32, 32)
        Me.a1002.TabIndex = 145
        Me.a1002.UseVisualStyleBackColor = True
        'a1001
        Me.a1001.Location = New System.Drawing.Point(74, 366)
        Me.a1001.Name = "a1001"
        Me.a1001.Size = New System.Drawing.Size(32, 32)
        Me.a1001.TabIndex = 144
        Me.a1001.UseVisualStyleBackColor = True
        'a0916
        Me.a0916.Location = New System.Drawing.Point(644, 328)
        Me.a0916.Name = "a0916"
        Me.a0916.Size = New System.Drawing.Size(32, 32)
        Me.a0916.TabIndex = 143
        Me.a0916.UseVisualStyleBackColor = True
        'a0915
        Me.a0915.Location = New System.Drawing.Point(606, 328)
        Me.a0915.Name = "a0915"
        Me.a0915.Size = New System.Drawing.Size(32, 32)
        Me.a0915.TabIndex = 142
        Me.a0915.UseVisualStyleBackColor = True
        'a0914
        Me.a0914.Location = New System.Drawing.Point(568, 328)
        Me.a0914.Name = "a0914"
        Me.a0914.Size = New System.Drawing.Size(32, 32)
        Me.a0914.TabIndex = 141
        Me.a0914.UseVisualStyleBackColor = True
        'a0913
        Me.a0913.Location = New System.Drawing.Point(530, 328)
        Me.a0913.Name = "a0913"
        Me.a0913.Size = New System.Drawing.Size(32, 32)
        Me.a0913.TabIndex = 140
        Me.a0913.UseVisualStyleBackColor = True
        'a0912
        Me.a0912.Location = New System.Drawing.Point(492, 328)
        Me.a0912.Name = "a0912"
        Me.a0912.Size = New System.Drawing.Size(32, 32)
        Me.a0912.TabIndex = 139
        Me.a0912.UseVisualStyleBackColor = True
        'a0911
        Me.a0911.Location = New System.Drawing.Point(454, 328)
        Me.a0911.Name = "a0911"
        Me.a0911.Size = New System.Drawing.Size(32, 32)
        Me.a0911.TabIndex = 138
        Me.a0911.UseVisualStyleBackColor = True
        'a0910
        Me.a0910.Location = New System.Drawing.Point(416, 328)
        Me.a0910.Name = "a0910"
        Me.a0910.Size = New System.Drawing.Size(32, 32)
        Me.a0910.TabIndex = 137
        Me.a0910.UseVisualStyleBackColor = True
        'a0909
        Me.a0909.Location = New System.Drawing.Point(378, 328)
        Me.a0909.Name = "a0909"
        Me.a0909.Size = New System.Drawing.Size(32, 32)
        Me.a0909.TabIndex = 136
        Me.a0909.UseVisualStyleBackColor = True
        'a0908
        Me.a0908.Location = New System.Drawing.Point(340, 328)
        Me.a0908.Name = "a0908"
        Me.a0908.Size = New System.Drawing.Size(32, 32)
        Me.a0908.TabIndex = 135
        Me.a0908.UseVisualStyleBackColor = True
        'a0907
        Me.a0907.Location = New System.Drawing.Point(302, 328)
        Me.a0907.Name = "a0907"
        Me.a0907.Size = New System.Drawing.Size(32, 32)
        Me.a0907.TabIndex = 134
        Me.a0907.UseVisualStyleBackColor = True
        'a0906
        Me.a0906.Location = New System.Drawing.Point(264, 328)
        Me.a0906.Name = "a0906"
        Me.a0906.Size = New System.Drawing.Size(32, 32)
        Me.a0906.TabIndex = 133
        Me.a0906.UseVisualStyleBackColor = True
        'a0905
        Me.a0905.Location = New System.Drawing.Point(226, 328)
        Me.a0905.Name = "a0905"
        Me.a0905.Size = New System.Drawing.Size(32, 32)
        Me.a0905.TabIndex = 132
        Me.a0905.UseVisualStyleBackColor = True
        'a0904
        Me.a0904.Location = New System.Drawing.Point(188, 328)
        Me.a0904.Name = "a0904"
        Me.a0904.Size = New System.Drawing.Size(32, 32)
        Me.a0904.TabIndex = 131
        Me.a0904.UseVisualStyleBackColor = True
        'a0903
        Me.a0903.Location = New System.Drawing.Point(150, 328)
        Me.a0903.Name = "a0903"
        Me.a0903.Size = New System.Drawing.Size(32, 32)
        Me.a0903.TabIndex = 130
        Me.a0903.UseVisualStyleBackColor = True
        'a0902
        Me.a0902.Location = New System.Drawing.Point(112, 328)
        Me.a0902.Name = "a0902"
        Me.a0902.Size = New System.Drawing.Size(32, 32)
        Me.a0902.TabIndex = 129
        Me.a0902.UseVisualStyleBackColor = True
        'a0901
        Me.a0901.Location = New System.Drawing.Point(74, 328)
        Me.a0901.Name = "a0901"
        Me.a0901.Size = New System.Drawing.Size(32, 32)
        Me.a0901.TabIndex = 128
        Me.a0901.UseVisualStyleBackColor = True
        'c16
        Me.c16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c16.ForeColor = System.Drawing.Color.DarkGreen
        Me.c16.Location = New System.Drawing.Point(12, 594)
        Me.c16.Name = "c16"
        Me.c16.Size = New System.Drawing.Size(32, 32)
        Me.c16.TabIndex = 271
        Me.c16.Text = "16"
        Me.c16.UseVisualStyleBackColor = True
        'c15
        Me.c15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c15.ForeColor = System.Drawing.Color.DarkGreen
        Me.c15.Location = New System.Drawing.Point(12, 556)
        Me.c15.Name = "c15"
        Me.c15.Size = New System.Drawing.Size(32, 32)
        Me.c15.TabIndex = 270
        Me.c15.Text = "15"
        Me.c15.UseVisualStyleBackColor = True
        'c14
        Me.c14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c14.ForeColor = System.Drawing.Color.DarkGreen
        Me.c14.Location = New System.Drawing.Point(12, 518)
        Me.c14.Name = "c14"
        Me.c14.Size = New System.Drawing.Size(32, 32)
        Me.c14.TabIndex = 269
        Me.c14.Text = "14"
        Me.c14.UseVisualStyleBackColor = True
        'c13
        Me.c13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c13.ForeColor = System.Drawing.Color.DarkGreen
        Me.c13.Location = New System.Drawing.Point(12, 480)
        Me.c13.Name = "c13"
        Me.c13.Size = New System.Drawing.Size(32, 32)
        Me.c13.TabIndex = 268
        Me.c13.Text = "13"
        Me.c13.UseVisualStyleBackColor = True
        'c12
        Me.c12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c12.ForeColor = System.Drawing.Color.DarkGreen
        Me.c12.Location = New System.Drawing.Point(12, 442)
        Me.c12.Name = "c12"
        Me.c12.Size = New System.Drawing.Size(32, 32)
        Me.c12.TabIndex = 267
        Me.c12.Text = "12"
        Me.c12.UseVisualStyleBackColor = True
        'c11
        Me.c11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c11.ForeColor = System.Drawing.Color.DarkGreen
        Me.c11.Location = New System.Drawing.Point(12, 404)
        Me.c11.Name = "c11"
        Me.c11.Size = New System.Drawing.Size(32, 32)
        Me.c11.TabIndex = 266
        Me.c11.Text = "11"
        Me.c11.UseVisualStyleBackColor = True
        'c10
        Me.c10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c10.ForeColor = System.Drawing.Color.DarkGreen
        Me.c10.Location = New System.Drawing.Point(12, 366)
        Me.c10.Name = "c10"
        Me.c10.Size = New System.Drawing.Size(32, 32)
        Me.c10.TabIndex = 265
        Me.c10.Text = "10"
        Me.c10.UseVisualStyleBackColor = True
        'c09
        Me.c09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c09.ForeColor = System.Drawing.Color.DarkGreen
        Me.c09.Location = New System.Drawing.Point(12, 328)
        Me.c09.Name = "c09"
        Me.c09.Size = New System.Drawing.Size(32, 32)
        Me.c09.TabIndex = 264
        Me.c09.Text = "09"
        Me.c09.UseVisualStyleBackColor = True
        'c08
        Me.c08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c08.ForeColor = System.Drawing.Color.DarkGreen
        Me.c08.Location = New System.Drawing.Point(12, 290)
        Me.c08.Name = "c08"
        Me.c08.Size = New System.Drawing.Size(32, 32)
        Me.c08.TabIndex = 263
        Me.c08.Text = "08"
        Me.c08.UseVisualStyleBackColor = True
        'c07
        Me.c07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c07.ForeColor = System.Drawing.Color.DarkGreen
        Me.c07.Location = New System.Drawing.Point(12, 252)
        Me.c07.Name = "c07"
        Me.c07.Size = New System.Drawing.Size(32, 32)
        Me.c07.TabIndex = 262
        Me.c07.Text = "07"
        Me.c07.UseVisualStyleBackColor = True
        'c06
        Me.c06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c06.ForeColor = System.Drawing.Color.DarkGreen
        Me.c06.Location = New System.Drawing.Point(12, 214)
        Me.c06.Name = "c06"
        Me.c06.Size = New System.Drawing.Size(32, 32)
        Me.c06.TabIndex = 261
        Me.c06.Text = "06"
        Me.c06.UseVisualStyleBackColor = True
        'c05
        Me.c05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c05.ForeColor = System.Drawing.Color.DarkGreen
        Me.c05.Location = New System.Drawing.Point(12, 176)
        Me.c05.Name = "c05"
        Me.c05.Size = New System.Drawing.Size(32, 32)
        Me.c05.TabIndex = 260
        Me.c05.Text = "05"
        Me.c05.UseVisualStyleBackColor = True
        'c04
        Me.c04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c04.ForeColor = System.Drawing.Color.DarkGreen
        Me.c04.Location = New System.Drawing.Point(12, 138)
        Me.c04.Name = "c04"
        Me.c04.Size = New System.Drawing.Size(32, 32)
        Me.c04.TabIndex = 259
        Me.c04.Text = "04"
        Me.c04.UseVisualStyleBackColor = True
        'c03
        Me.c03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c03.ForeColor = System.Drawing.Color.DarkGreen
        Me.c03.Location = New System.Drawing.Point(12, 100)
        Me.c03.Name = "c03"
        Me.c03.Size = New System.Drawing.Size(32, 32)
        Me.c03.TabIndex = 258
        Me.c03.Text = "03"
        Me.c03.UseVisualStyleBackColor = True
        'c02
        Me.c02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c02.ForeColor = System.Drawing.Color.DarkGreen
        Me.c02.Location = New System.Drawing.Point(12, 62)
        Me.c02.Name = "c02"
        Me.c02.Size = New System.Drawing.Size(32, 32)
        Me.c02.TabIndex = 257
        Me.c02.Text = "02"
        Me.c02.UseVisualStyleBackColor = True
        'c01
        Me.c01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c01.ForeColor = System.Drawing.Color.DarkGreen
        Me.c01.Location = New System.Drawing.Point(12, 24)
        Me.c01.Name = "c01"
        Me.c01.Size = New System.Drawing.Size(32, 32)
        Me.c01.TabIndex = 256
        Me.c01.Text = "01"
        Me.c01.UseVisualStyleBackColor = True
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 272
        Me.Label1.Text = "Layer"
        'b16
        Me.b16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b16.ForeColor = System.Drawing.Color.Maroon
        Me.b16.Location = New System.Drawing.Point(644, 663)
        Me.b16.Name = "b16"
        Me.b16.Size = New System.Drawing.Size(32, 32)
        Me.b16.TabIndex = 288
        Me.b16.Text = "16"
        Me.b16.UseVisualStyleBackColor = True
        'b15
        Me.b15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b15.ForeColor = System.Drawing.Color.Maroon
        Me.b15.Location = New System.Drawing.Point(606, 663)
        Me.b15.Name = "b15"
        Me.b15.Size = New System.Drawing.Size(32, 32)
        Me.b15.TabIndex = 287
        Me.b15.Text = "15"
        Me.b15.UseVisualStyleBackColor = True
        'b14
        Me.b14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b14.ForeColor = System.Drawing.Color.Maroon
        Me.b14.Location = New System.Drawing.Point(568, 663)
        Me.b14.Name = "b14"
        Me.b14.Size = New System.Drawing.Size(32, 32)
        Me.b14.TabIndex = 286
        Me.b14.Text = "14"
        Me.b14.UseVisualStyleBackColor = True
        'b13
        Me.b13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b13.ForeColor = System.Drawing.Color.Maroon
        Me.b13.Location = New System.Drawing.Point(530, 663)
        Me.b13.Name = "b13"
        Me.b13.Size = New System.Drawing.Size(32, 32)
        Me.b13.TabIndex = 285
        Me.b13.Text = "13"
        Me.b13.UseVisualStyleBackColor = True
        'b12
        Me.b12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b12.ForeColor = System.Drawing.Color.Maroon
        Me.b12.Location = New System.Drawing.Point(492, 663)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(32, 32)
        Me.b12.TabIndex = 284
        Me.b12.Text = "12"
        Me.b12.UseVisualStyleBackColor = True
        'b11
        Me.b11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b11.ForeColor = System.Drawing.Color.Maroon
        Me.b11.Location = New System.Drawing.Point(454, 663)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(32, 32)
        Me.b11.TabIndex = 283
        Me.b11.Text = "11"
        Me.b11.UseVisualStyleBackColor = True
        'b10
        Me.b10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b10.ForeColor = System.Drawing.Color.Maroon
        Me.b10.Location = New System.Drawing.Point(416, 663)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(32, 32)
        Me.b10.TabIndex = 282
        Me.b10.Text = "10"
        Me.b10.UseVisualStyleBackColor = True
        'b09
        Me.b09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b09.ForeColor = System.Drawing.Color.Maroon
        Me.b09.Location = New System.Drawing.Point(378, 663)
        Me.b09.Name = "b09"
        Me.b09.Size = New System.Drawing.Size(32, 32)
        Me.b09.TabIndex = 281
        Me.b09.Text = "09"
        Me.b09.UseVisualStyleBackColor = True
        'b08
        Me.b08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b08.ForeColor = System.Drawing.Color.Maroon
        Me.b08.Location = New System.Drawing.Point(340, 663)
        Me.b08.Name = "b08"
        Me.b08.Size = New System.Drawing.Size(32, 32)
        Me.b08.TabIndex = 280
        Me.b08.Text = "08"
        Me.b08.UseVisualStyleBackColor = True
        'b07
        Me.b07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b07.ForeColor = System.Drawing.Color.Maroon
        Me.b07.Location = New System.Drawing.Point(302, 663)
        Me.b07.Name = "b07"
        Me.b07.Size = New System.Drawing.Size(32, 32)
        Me.b07.TabIndex = 279
        Me.b07.Text = "07"
        Me.b07.UseVisualStyleBackColor = True
        'b06
        Me.b06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b06.ForeColor = System.Drawing.Color.Maroon
        Me.b06.Location = New System.Drawing.Point(264, 663)
        Me.b06.Name = "b06"
        Me.b06.Size = New System.Drawing.Size(32, 32)
        Me.b06.TabIndex = 278
        Me.b06.Text = "06"
        Me.b06.UseVisualStyleBackColor = True
        'b05
        Me.b05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b05.ForeColor = System.Drawing.Color.Maroon
        Me.b05.Location = New System.Drawing.Point(226, 663)
        Me.b05.Name = "b05"
        Me.b05.Size = New System.Drawing.Size(32, 32)
        Me.b05.TabIndex = 277
        Me.b05.Text = "05"
        Me.b05.UseVisualStyleBackColor = True
        'b04
        Me.b04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b04.ForeColor = System.Drawing.Color.Maroon
        Me.b04.Location = New System.Drawing.Point(188, 663)
        Me.b04.Name = "b04"
        Me.b04.Size = New System.Drawing.Size(32, 32)
        Me.b04.TabIndex = 276
        Me.b04.Text = "04"
        Me.b04.UseVisualStyleBackColor = True
        'b03
        Me.b03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b03.ForeColor = System.Drawing.Color.Maroon
        Me.b03.Location = New System.Drawing.Point(150, 663)
        Me.b03.Name = "b03"
        Me.b03.Size = New System.Drawing.Size(32, 32)
        Me.b03.TabIndex = 275
        Me.b03.Text = "03"
        Me.b03.UseVisualStyleBackColor = True
        'b02
        Me.b02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b02.ForeColor = System.Drawing.Color.Maroon
        Me.b02.Location = New System.Drawing.Point(112, 663)
        Me.b02.Name = "b02"
        Me.b02.Size = New System.Drawing.Size(32, 32)
        Me.b02.TabIndex = 274
        Me.b02.Text = "02"
        Me.b02.UseVisualStyleBackColor = True
        'b01
        Me.b01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b01.ForeColor = System.Drawing.Color.Maroon
        Me.b01.Location = New System.Drawing.Point(74, 663)
        Me.b01.Name = "b01"
        Me.b01.Size = New System.Drawing.Size(32, 32)
        Me.b01.TabIndex = 273
        Me.b01.Text = "01"
        Me.b01.UseVisualStyleBackColor = True
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 673)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 289
        Me.Label2.Text = "Block"
        'tempo
        Me.tempo.AutoSize = False
        Me.tempo.BackColor = System.Drawing.Color.LightBlue
        Me.tempo.Location = New System.Drawing.Point(85, 60)
        Me.tempo.Maximum = 127
        Me.tempo.Name = "tempo"
        Me.tempo.Size = New System.Drawing.Size(137, 27)
        Me.tempo.TabIndex = 292
        Me.tempo.TickFrequency = 16
        Me.tempo.Value = 32
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 293
        Me.Label4.Text = "Tempo"
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.vibrato)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.pedale)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.mode)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.instrument)
        Me.GroupBox2.Controls.Add(Me.alea)
        Me.GroupBox2.Controls.Add(Me.transdown)
        Me.GroupBox2.Controls.Add(Me.volume)
        Me.GroupBox2.Controls.Add(Me.transup)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.octave)
        Me.GroupBox2.Controls.Add(Me.longnote)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.boucle)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox2.Location = New System.Drawing.Point(682, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(228, 386)
        Me.GroupBox2.TabIndex = 305
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Layer"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 350
        Me.Label7.Text = "Vibrato"
        'vibrato
        Me.vibrato.AutoSize = False
        Me.vibrato.BackColor = System.Drawing.Color.LightBlue
        Me.vibrato.Location = New System.Drawing.Point(85, 185)
        Me.vibrato.Maximum = 127
        Me.vibrato.Name = "vibrato"
        Me.vibrato.Size = New System.Drawing.Size(137, 27)
        Me.vibrato.TabIndex = 349
        Me.vibrato.TickFrequency = 16
        'GroupBox3
        Me.GroupBox3.Location = New System.Drawing.Point(9, 293)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(213, 8)
        Me.GroupBox3.TabIndex = 345
        Me.GroupBox3.TabStop = False
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 355)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 344
        Me.Label6.Text = "Fill"
        'pedale
        Me.pedale.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pedale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pedale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pedale.Location = New System.Drawing.Point(9, 255)
        Me.pedale.Name = "pedale"
        Me.pedale.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.pedale.Size = New System.Drawing.Size(121, 17)
        Me.pedale.TabIndex = 343
        Me.pedale.Text = "Sustain"
        Me.pedale.UseVisualStyleBackColor = True
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(6, 231)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 342
        Me.Label5.Text = "Mode"
        'mode
        Me.mode.FormattingEnabled = True
        Me.mode.Location = New System.Drawing.Point(85, 228)
        Me.mode.Name = "mode"
        Me.mode.Size = New System.Drawing.Size(137, 21)
        Me.mode.TabIndex = 341
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 291
        Me.Label11.Text = "Instrument"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(6, 317)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 304
        Me.Label12.Text = "Transpose"
        'instrument
        Me.instrument.FormattingEnabled = True
        Me.instrument.Location = New System.Drawing.Point(85, 19)
        Me.instrument.Name = "instrument"
        Me.instrument.Size = New System.Drawing.Size(137, 21)
        Me.instrument.TabIndex = 290
        'alea
        Me.alea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alea.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.alea.Location = New System.Drawing.Point(99, 349)
        Me.alea.Name = "alea"
        Me.alea.Size = New System.Drawing.Size(61, 24)
        Me.alea.TabIndex = 340
        Me.alea.Text = "Random"
        Me.alea.UseVisualStyleBackColor = True
        'transdown
        Me.transdown.Image = CType(resources.GetObject("transdown.Image"), System.Drawing.Image)
        Me.transdown.Location = New System.Drawing.Point(132, 311)
        Me.transdown.Name = "transdown"
        Me.transdown.Size = New System.Drawing.Size(28, 24)
        Me.transdown.TabIndex = 303
        Me.transdown.UseVisualStyleBackColor = True
        'volume
        Me.volume.AutoSize = False
        Me.volume.BackColor = System.Drawing.Color.LightBlue
        Me.volume.Location = New System.Drawing.Point(85, 53)
        Me.volume.Maximum = 127
        Me.volume.Name = "volume"
        Me.volume.Size = New System.Drawing.Size(137, 27)
        Me.volume.TabIndex = 294
        Me.volume.TickFrequency = 16
        Me.volume.Value = 63
        'transup
        Me.transup.Image = CType(resources.GetObject("transup.Image"), System.Drawing.Image)
        Me.transup.Location = New System.Drawing.Point(99, 311)
        Me.transup.Name = "transup"
        Me.transup.Size = New System.Drawing.Size(28, 24)
        Me.transup.TabIndex = 302
        Me.transup.UseVisualStyleBackColor = True
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 13)
        Me.Label13.TabIndex = 295
        Me.Label13.Text = "Volume"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 301
        Me.Label14.Text = "Force"
        'octave
        Me.octave.AutoSize = False
        Me.octave.BackColor = System.Drawing.Color.LightBlue
        Me.octave.Location = New System.Drawing.Point(85, 86)
        Me.octave.Maximum = 3
        Me.octave.Minimum = -3
        Me.octave.Name = "octave"
        Me.octave.Size = New System.Drawing.Size(137, 27)
        Me.octave.TabIndex = 296
        'longnote
        Me.longnote.AutoSize = False
        Me.longnote.BackColor = System.Drawing.Color.LightBlue
        Me.longnote.Location = New System.Drawing.Point(85, 152)
        Me.longnote.Maximum = 127
        Me.longnote.Name = "longnote"
        Me.longnote.Size = New System.Drawing.Size(137, 27)
        Me.longnote.TabIndex = 300
        Me.longnote.TickFrequency = 16
        Me.longnote.Value = 63
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 86)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 297
        Me.Label15.Text = "Octave"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(6, 119)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 299
        Me.Label16.Text = "Loop"
        'boucle
        Me.boucle.AutoSize = False
        Me.boucle.BackColor = System.Drawing.Color.LightBlue
        Me.boucle.Location = New System.Drawing.Point(85, 119)
        Me.boucle.Maximum = 16
        Me.boucle.Minimum = 1
        Me.boucle.Name = "boucle"
        Me.boucle.Size = New System.Drawing.Size(137, 27)
        Me.boucle.TabIndex = 298
        Me.boucle.Value = 16
        'jouer
        Me.jouer.Image = CType(resources.GetObject("jouer.Image"), System.Drawing.Image)
        Me.jouer.Location = New System.Drawing.Point(688, 663)
        Me.jouer.Name = "jouer"
        Me.jouer.Size = New System.Drawing.Size(37, 32)
        Me.jouer.TabIndex = 306
        Me.jouer.UseVisualStyleBackColor = True
        'arret
        Me.arret.Enabled = False
        Me.arret.Image = CType(resources.GetObject("arret.Image"), System.Drawing.Image)
        Me.arret.Location = New System.Drawing.Point(731, 663)
        Me.arret.Name = "arret"
        Me.arret.Size = New System.Drawing.Size(37, 32)
        Me.arret.TabIndex = 307
        Me.arret.UseVisualStyleBackColor = True
        'la01
        Me.la01.BackColor = System.Drawing.Color.Snow
        Me.la01.Location = New System.Drawing.Point(84, 632)
        Me.la01.Name = "la01"
        Me.la01.Size = New System.Drawing.Size(12, 12)
        Me.la01.TabIndex = 308
        Me.la01.UseVisualStyleBackColor = False
        'la02
        Me.la02.BackColor = System.Drawing.Color.Snow
        Me.la02.Location = New System.Drawing.Point(122, 632)
        Me.la02.Name = "la02"
        Me.la02.Size = New System.Drawing.Size(12, 12)
        Me.la02.TabIndex = 309
        Me.la02.UseVisualStyleBackColor = False
        'la03
        Me.la03.BackColor = System.Drawing.Color.Snow
        Me.la03.Location = New System.Drawing.Point(160, 632)
        Me.la03.Name = "la03"
        Me.la03.Size = New System.Drawing.Size(12, 12)
        Me.la03.TabIndex = 310
        Me.la03.UseVisualStyleBackColor = False
        'la04
        Me.la04.BackColor = System.Drawing.Color.Snow
        Me.la04.Location = New System.Drawing.Point(198, 632)
        Me.la04.Name = "la04"
        Me.la04.Size = New System.Drawing.Size(12, 12)
        Me.la04.TabIndex = 311
        Me.la04.UseVisualStyleBackColor = False
        'la05
        Me.la05.BackColor = System.Drawing.Color.Snow
        Me.la05.Location = New System.Drawing.Point(236, 632)
        Me.la05.Name = "la05"
        Me.la05.Size = New System.Drawing.Size(12, 12)
        Me.la05.TabIndex = 312
        Me.la05.UseVisualStyleBackColor = False
        'la06
        Me.la06.BackColor = System.Drawing.Color.Snow
        Me.la06.Location = New System.Drawing.Point(274, 632)
        Me.la06.Name = "la06"
        Me.la06.Size = New System.Drawing.Size(12, 12)
        Me.la06.TabIndex = 313
        Me.la06.UseVisualStyleBackColor = False
        'la07
        Me.la07.BackColor = System.Drawing.Color.Snow
        Me.la07.Location = New System.Drawing.Point(312, 632)
        Me.la07.Name = "la07"
        Me.la07.Size = New System.Drawing.Size(12, 12)
        Me.la07.TabIndex = 314
        Me.la07.UseVisualStyleBackColor = False
        'la08
        Me.la08.BackColor = System.Drawing.Color.Snow
        Me.la08.Location = New System.Drawing.Point(350, 632)
        Me.la08.Name = "la08"
        Me.la08.Size = New System.Drawing.Size(12, 12)
        Me.la08.TabIndex = 315
        Me.la08.UseVisualStyleBackColor = False
        'la16
        Me.la16.BackColor = System.Drawing.Color.Snow
        Me.la16.Location = New System.Drawing.Point(654, 632)
        Me.la16.Name = "la16"
        Me.la16.Size = New System.Drawing.Size(12, 12)
        Me.la16.TabIndex = 323
        Me.la16.UseVisualStyleBackColor = False
        'la15
        Me.la15.BackColor = System.Drawing.Color.Snow
        Me.la15.Location = New System.Drawing.Point(616, 632)
        Me.la15.Name = "la15"
        Me.la15.Size = New System.Drawing.Size(12, 12)
        Me.la15.TabIndex = 322
        Me.la15.UseVisualStyleBackColor = False
        'la14
        Me.la14.BackColor = System.Drawing.Color.Snow
        Me.la14.Location = New System.Drawing.Point(578, 632)
        Me.la14.Name = "la14"
        Me.la14.Size = New System.Drawing.Size(12, 12)
        Me.la14.TabIndex = 321
        Me.la14.UseVisualStyleBackColor = False
        'la13
        Me.la13.BackColor = System.Drawing.Color.Snow
        Me.la13.Location = New System.Drawing.Point(540, 632)
        Me.la13.Name = "la13"
        Me.la13.Size = New System.Drawing.Size(12, 12)
        Me.la13.TabIndex = 320
        Me.la13.UseVisualStyleBackColor = False
        'la12
        Me.la12.BackColor = System.Drawing.Color.Snow
        Me.la12.Location = New System.Drawing.Point(502, 632)
        Me.la12.Name = "la12"
        Me.la12.Size = New System.Drawing.Size(12, 12)
        Me.la12.TabIndex = 319
        Me.la12.UseVisualStyleBackColor = False
        'la11
        Me.la11.BackColor = System.Drawing.Color.Snow
        Me.la11.Location = New System.Drawing.Point(464, 632)
        Me.la11.Name = "la11"
        Me.la11.Size = New System.Drawing.Size(12, 12)
        Me.la11.TabIndex = 318
        Me.la11.UseVisualStyleBackColor = False
        'la10
        Me.la10.BackColor = System.Drawing.Color.Snow
        Me.la10.Location = New System.Drawing.Point(426, 632)
        Me.la10.Name = "la10"
        Me.la10.Size = New System.Drawing.Size(12, 12)
        Me.la10.TabIndex = 317
        Me.la10.UseVisualStyleBackColor = False
        'la09
        Me.la09.BackColor = System.Drawing.Color.Snow
        Me.la09.Location = New System.Drawing.Point(388, 632)
        Me.la09.Name = "la09"
        Me.la09.Size = New System.Drawing.Size(12, 12)
        Me.la09.TabIndex = 316
        Me.la09.UseVisualStyleBackColor = False
        'lb16
        Me.lb16.BackColor = System.Drawing.Color.Snow
        Me.lb16.Location = New System.Drawing.Point(654, 701)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(12, 12)
        Me.lb16.TabIndex = 339
        Me.lb16.UseVisualStyleBackColor = False
        'lb15
        Me.lb15.BackColor = System.Drawing.Color.Snow
        Me.lb15.Location = New System.Drawing.Point(616, 701)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(12, 12)
        Me.lb15.TabIndex = 338
        Me.lb15.UseVisualStyleBackColor = False
        'lb14
        Me.lb14.BackColor = System.Drawing.Color.Snow
        Me.lb14.Location = New System.Drawing.Point(578, 701)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(12, 12)
        Me.lb14.TabIndex = 337
        Me.lb14.UseVisualStyleBackColor = False
        'lb13
        Me.lb13.BackColor = System.Drawing.Color.Snow
        Me.lb13.Location = New System.Drawing.Point(540, 701)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(12, 12)
        Me.lb13.TabIndex = 336
        Me.lb13.UseVisualStyleBackColor = False
        'lb12
        Me.lb12.BackColor = System.Drawing.Color.Snow
        Me.lb12.Location = New System.Drawing.Point(502, 701)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(12, 12)
        Me.lb12.TabIndex = 335
        Me.lb12.UseVisualStyleBackColor = False
        'lb11
        Me.lb11.BackColor = System.Drawing.Color.Snow
        Me.lb11.Location = New System.Drawing.Point(464, 701)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(12, 12)
        Me.lb11.TabIndex = 334
        Me.lb11.UseVisualStyleBackColor = False
        'lb10
        Me.lb10.BackColor = System.Drawing.Color.Snow
        Me.lb10.Location = New System.Drawing.Point(426, 701)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(12, 12)
        Me.lb10.TabIndex = 333
        Me.lb10.UseVisualStyleBackColor = False
        'lb09
        Me.lb09.BackColor = System.Drawing.Color.Snow
        Me.lb09.Location = New System.Drawing.Point(388, 701)
        Me.lb09.Name = "lb09"
        Me.lb09.Size = New System.Drawing.Size(12, 12)
        Me.lb09.TabIndex = 332
        Me.lb09.UseVisualStyleBackColor = False
        'lb08
        Me.lb08.BackColor = System.Drawing.Color.Snow
        Me.lb08.Location = New System.Drawing.Point(350, 701)
        Me.lb08.Name = "lb08"
        Me.lb08.Size = New System.Drawing.Size(12, 12)
        Me.lb08.TabIndex = 331
        Me.lb08.UseVisualStyleBackColor = False
        'lb07
        Me.lb07.BackColor = System.Drawing.Color.Snow
        Me.lb07.Location = New System.Drawing.Point(312, 701)
        Me.lb07.Name = "lb07"
        Me.lb07.Size = New System.Drawing.Size(12, 12)
        Me.lb07.TabIndex = 330
        Me.lb07.UseVisualStyleBackColor = False
        'lb06
        Me.lb06.BackColor = System.Drawing.Color.Snow
        Me.lb06.Location = New System.Drawing.Point(274, 701)
        Me.lb06.Name = "lb06"
        Me.lb06.Size = New System.Drawing.Size(12, 12)
        Me.lb06.TabIndex = 329
        Me.lb06.UseVisualStyleBackColor = False
        'lb05
        Me.lb05.BackColor = System.Drawing.Color.Snow
        Me.lb05.Location = New System.Drawing.Point(236, 701)
        Me.lb05.Name = "lb05"
        Me.lb05.Size = New System.Drawing.Size(12, 12)
        Me.lb05.TabIndex = 328
        Me.lb05.UseVisualStyleBackColor = False
        'lb04
        Me.lb04.BackColor = System.Drawing.Color.Snow
        Me.lb04.Location = New System.Drawing.Point(198, 701)
        Me.lb04.Name = "lb04"
        Me.lb04.Size = New System.Drawing.Size(12, 12)
        Me.lb04.TabIndex = 327
        Me.lb04.UseVisualStyleBackColor = False
        'lb03
        Me.lb03.BackColor = System.Drawing.Color.Snow
        Me.lb03.Location = New System.Drawing.Point(160, 701)
        Me.lb03.Name = "lb03"
        Me.lb03.Size = New System.Drawing.Size(12, 12)
        Me.lb03.TabIndex = 326
        Me.lb03.UseVisualStyleBackColor = False
        'lb02
        Me.lb02.BackColor = System.Drawing.Color.Snow
        Me.lb02.Location = New System.Drawing.Point(122, 701)
        Me.lb02.Name = "lb02"
        Me.lb02.Size = New System.Drawing.Size(12, 12)
        Me.lb02.TabIndex = 325
        Me.lb02.UseVisualStyleBackColor = False
        'lb01
        Me.lb01.BackColor = System.Drawing.Color.Snow
        Me.lb01.Location = New System.Drawing.Point(84, 701)
        Me.lb01.Name = "lb01"
        Me.lb01.Size = New System.Drawing.Size(12, 12)
        Me.lb01.TabIndex = 324
        Me.lb01.UseVisualStyleBackColor = False
        'device
        Me.device.FormattingEnabled = True
        Me.device.Location = New System.Drawing.Point(85, 19)
        Me.device.Name = "device"
        Me.device.Size = New System.Drawing.Size(137, 21)
        Me.device.TabIndex = 341
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 342
        Me.Label3.Text = "MIDI Port"
        'fin
        Me.fin.Image = CType(resources.GetObject("fin.Image"), System.Drawing.Image)
        Me.fin.Location = New System.Drawing.Point(878, 663)
        Me.fin.Name = "fin"
        Me.fin.Size = New System.Drawing.Size(32, 32)
        Me.fin.TabIndex = 343
        Me.fin.UseVisualStyleBackColor = True
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.reset_a)
        Me.GroupBox1.Controls.Add(Me.reset_b)
        Me.GroupBox1.Controls.Add(Me.reset_c)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Location = New System.Drawing.Point(682, 413)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(228, 48)
        Me.GroupBox1.TabIndex = 344
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Reset"
        'reset_a
        Me.reset_a.Location = New System.Drawing.Point(168, 16)
        Me.reset_a.Name = "reset_a"
        Me.reset_a.Size = New System.Drawing.Size(54, 24)
        Me.reset_a.TabIndex = 258
        Me.reset_a.Text = "All"
        Me.reset_a.UseVisualStyleBackColor = True
        'reset_b
        Me.reset_b.Location = New System.Drawing.Point(108, 16)
        Me.reset_b.Name = "reset_b"
        Me.reset_b.Size = New System.Drawing.Size(54, 24)
        Me.reset_b.TabIndex = 257
        Me.reset_b.Text = "Block"
        Me.reset_b.UseVisualStyleBackColor = True
        'reset_c
        Me.reset_c.Location = New System.Drawing.Point(48, 16)
        Me.reset_c.Name = "reset_c"
        Me.reset_c.Size = New System.Drawing.Size(54, 24)
        Me.reset_c.TabIndex = 256
        Me.reset_c.Text = "Layer"
        Me.reset_c.UseVisualStyleBackColor = True
        'GroupBox4
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.device)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.tempo)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox4.Location = New System.Drawing.Point(682, 467)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(228, 111)
        Me.GroupBox4.TabIndex = 345
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "General"
        'sauve
        Me.sauve.Image = CType(resources.GetObject("sauve.Image"), System.Drawing.Image)
        Me.sauve.Location = New System.Drawing.Point(824, 663)
        Me.sauve.Name = "sauve"
        Me.sauve.Size = New System.Drawing.Size(37, 32)
        Me.sauve.TabIndex = 347
        Me.sauve.UseVisualStyleBackColor = True
        'ouvre
        Me.ouvre.Image = CType(resources.GetObject("ouvre.Image"), System.Drawing.Image)
        Me.ouvre.Location = New System.Drawing.Point(781, 663)
        Me.ouvre.Name = "ouvre"
        Me.ouvre.Size = New System.Drawing.Size(37, 32)
        Me.ouvre.TabIndex = 346
        Me.ouvre.UseVisualStyleBackColor = True
        'fichier
        Me.fichier.BackColor = System.Drawing.Color.LightBlue
        Me.fichier.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fichier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fichier.Location = New System.Drawing.Point(74, 719)
        Me.fichier.Name = "fichier"
        Me.fichier.Size = New System.Drawing.Size(836, 13)
        Me.fichier.TabIndex = 348
        'ofd
        Me.ofd.FileName = "OpenFileDialog1"
        'Button1
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(878, 622)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 32)
        Me.Button1.TabIndex = 349
        Me.Button1.UseVisualStyleBackColor = True
        'Timer2
        Me.Timer2.Enabled = True
        'Matrix
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(922, 746)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.fichier)
        Me.Controls.Add(Me.sauve)
        Me.Controls.Add(Me.ouvre)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.fin)
        Me.Controls.Add(Me.lb16)
        Me.Controls.Add(Me.lb15)
        Me.Controls.Add(Me.lb14)
        Me.Controls.Add(Me.lb13)
        Me.Controls.Add(Me.lb12)
        Me.Controls.Add(Me.lb11)
        Me.Controls.Add(Me.lb10)
        Me.Controls.Add(Me.lb09)
        Me.Controls.Add(Me.lb08)
        Me.Controls.Add(Me.lb07)
        Me.Controls.Add(Me.lb06)
        Me.Controls.Add(Me.lb05)
        Me.Controls.Add(Me.lb04)
        Me.Controls.Add(Me.lb03)
        Me.Controls.Add(Me.lb02)
        Me.Controls.Add(Me.lb01)
        Me.Controls.Add(Me.la16)
        Me.Controls.Add(Me.la15)
        Me.Controls.Add(Me.la14)
        Me.Controls.Add(Me.la13)
        Me.Controls.Add(Me.la12)
        Me.Controls.Add(Me.la11)
        Me.Controls.Add(Me.la10)
        Me.Controls.Add(Me.la09)
        Me.Controls.Add(Me.la08)
        Me.Controls.Add(Me.la07)
        Me.Controls.Add(Me.la06)
        Me.Controls.Add(Me.la05)
        Me.Controls.Add(Me.la04)
        Me.Controls.Add(Me.la03)
        Me.Controls.Add(Me.la02)
        Me.Controls.Add(Me.la01)
        Me.Controls.Add(Me.arret)
        Me.Controls.Add(Me.jouer)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.b16)
        Me.Controls.Add(Me.b15)
        Me.Controls.Add(Me.b14)
        Me.Controls.Add(Me.b13)
        Me.Controls.Add(Me.b12)
        Me.Controls.Add(Me.b11)
        Me.Controls.Add(Me.b10)
        Me.Controls.Add(Me.b09)
        Me.Controls.Add(Me.b08)
        Me.Controls.Add(Me.b07)
        Me.Controls.Add(Me.b06)
        Me.Controls.Add(Me.b05)
        Me.Controls.Add(Me.b04)
        Me.Controls.Add(Me.b03)
        Me.Controls.Add(Me.b02)
        Me.Controls.Add(Me.b01)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.c16)
        Me.Controls.Add(Me.c15)
        Me.Controls.Add(Me.c14)
        Me.Controls.Add(Me.c13)
        Me.Controls.Add(Me.c12)
        Me.Controls.Add(Me.c11)
        Me.Controls.Add(Me.c10)
        Me.Controls.Add(Me.c09)
        Me.Controls.Add(Me.c08)
        Me.Controls.Add(Me.c07)
        Me.Controls.Add(Me.c06)
        Me.Controls.Add(Me.c05)
        Me.Controls.Add(Me.c04)
        Me.Controls.Add(Me.c03)
        Me.Controls.Add(Me.c02)
        Me.Controls.Add(Me.c01)
        Me.Controls.Add(Me.a1616)
        Me.Controls.Add(Me.a1615)
        Me.Controls.Add(Me.a1614)
        Me.Controls.Add(Me.a1613)
        Me.Controls.Add(Me.a1612)
        Me.Controls.Add(Me.a1611)
        Me.Controls.Add(Me.a1610)
        Me.Controls.Add(Me.a1609)
        Me.Controls.Add(Me.a1608)
        Me.Controls.Add(Me.a1607)
        Me.Controls.Add(Me.a1606)
        Me.Controls.Add(Me.a1605)
        Me.Controls.Add(Me.a1604)
        Me.Controls.Add(Me.a1603)
        Me.Controls.Add(Me.a1602)
        Me.Controls.Add(Me.a1601)
        Me.Controls.Add(Me.a1516)
        Me.Controls.Add(Me.a1515)
        Me.Controls.Add(Me.a1514)
        Me.Controls.Add(Me.a1513)
        Me.Controls.Add(Me.a1512)
        Me.Controls.Add(Me.a1511)
        Me.Controls.Add(Me.a1510)
        Me.Controls.Add(Me.a1509)
        Me.Controls.Add(Me.a1508)
        Me.Controls.Add(Me.a1507)
        Me.Controls.Add(Me.a1506)
        Me.Controls.Add(Me.a1505)
        Me.Controls.Add(Me.a1504)
        Me.Controls.Add(Me.a1503)
        Me.Controls.Add(Me.a1502)
        Me.Controls.Add(Me.a1501)
        Me.Controls.Add(Me.a1416)
        Me.Controls.Add(Me.a1415)
        Me.Controls.Add(Me.a1414)
        Me.Controls.Add(Me.a1413)
        Me.Controls.Add(Me.a1412)
        Me.Controls.Add(Me.a1411)
        Me.Controls.Add(Me.a1410)
        Me.Controls.Add(Me.a1409)
        Me.Controls.Add(Me.a1408)
        Me.Controls.Add(Me.a1407)
        Me.Controls.Add(Me.a1406)
        Me.Controls.Add(Me.a1405)
        Me.Controls.Add(Me.a1404)
        Me.Controls.Add(Me.a1403)
        Me.Controls.Add(Me.a1402)
        Me.Controls.Add(Me.a1401)
        Me.Controls.Add(Me.a1316)
        Me.Controls.Add(Me.a1315)
        Me.Controls.Add(Me.a1314)
        Me.Controls.Add(Me.a1313)
        Me.Controls.Add(Me.a1312)
        Me.Controls.Add(Me.a1311)
        Me.Controls.Add(Me.a1310)
        Me.Controls.Add(Me.a1309)
        Me.Controls.Add(Me.a1308)
        Me.Controls.Add(Me.a1307)
        Me.Controls.Add(Me.a1306)
        Me.Controls.Add(Me.a1305)
        Me.Controls.Add(Me.a1304)
        Me.Controls.Add(Me.a1303)
        Me.Controls.Add(Me.a1302)
        Me.Controls.Add(Me.a1301)
        Me.Controls.Add(Me.a1216)
        Me.Controls.Add(Me.a1215)
        Me.Controls.Add(Me.a1214)
        Me.Controls.Add(Me.a1213)
        Me.Controls.Add(Me.a1212)
        Me.Controls.Add(Me.a1211)
        Me.Controls.Add(Me.a1210)
        Me.Controls.Add(Me.a1209)
        Me.Controls.Add(Me.a1208)
        Me.Controls.Add(Me.a1207)
        Me.Controls.Add(Me.a1206)
        Me.Controls.Add(Me.a1205)
        Me.Controls.Add(Me.a1204)
        Me.Controls.Add(Me.a1203)
        Me.Controls.Add(Me.a1202)
        Me.Controls.Add(Me.a1201)
        Me.Controls.Add(Me.a1116)
        Me.Controls.Add(Me.a1115)
        Me.Controls.Add(Me.a1114)
        Me.Controls.Add(Me.a1113)
        Me.Controls.Add(Me.a1112)
        Me.Controls.Add(Me.a1111)
        Me.Controls.Add(Me.a1110)
        Me.Controls.Add(Me.a1109)
        Me.Controls.Add(Me.a1108)
        Me.Controls.Add(Me.a1107)
        Me.Controls.Add(Me.a1106)
        Me.Controls.Add(Me.a1105)
        Me.Controls.Add(Me.a1104)
        Me.Controls.Add(Me.a1103)
        Me.Controls.Add(Me.a1102)
        Me.Controls.Add(Me.a1101)
        Me.Controls.Add(Me.a1016)
        Me.Controls.Add(Me.a1015)
        Me.Controls.Add(Me.a1014)
        Me.Controls.Add(Me.a1013)
        Me.Controls.Add(Me.a1012)
        Me.Controls.Add(Me.a1011)
        Me.Controls.Add(Me.a1010)
        Me.Controls.Add(Me.a1009)
        Me.Controls.Add(Me.a1008)
        Me.Controls.Add(Me.a1007)
        Me.Controls.Add(Me.a1006)
        Me.Controls.Add(Me.a1005)
        Me.Controls.Add(Me.a1004)
        Me.Controls.Add(Me.a1003)
        Me.Controls.Add(Me.a1002)
        Me.Controls.Add(Me.a1001)
        Me.Controls.Add(Me.a0916)
        Me.Controls.Add(Me.a0915)
        Me.Controls.Add(Me.a0914)
        Me.Controls.Add(Me.a0913)
        Me.Controls.Add(Me.a0912)
        Me.Controls.Add(Me.a0911)
        Me.Controls.Add(Me.a0910)
        Me.Controls.Add(Me.a0909)
        Me.Controls.Add(Me.a0908)
        Me.Controls.Add(Me.a0907)
        Me.Controls.Add(Me.a0906)
        Me.Controls.Add(Me.a0905)
        Me.Controls.Add(Me.a0904)
        Me.Controls.Add(Me.a0903)
        Me.Controls.Add(Me.a0902)
        Me.Controls.Add(Me.a0901)
        Me.Controls.Add(Me.a0816)
        Me.Controls.Add(Me.a0815)
        Me.Controls.Add(Me.a0814)
        Me.Controls.Add(Me.a0813)
        Me.Controls.Add(Me.a0812)
        Me.Controls.Add(Me.a0811)
        Me.Controls.Add(Me.a0810)
        Me.Controls.Add(Me.a0809)
        Me.Controls.Add(Me.a0808)
        Me.Controls.Add(Me.a0807)
        Me.Controls.Add(Me.a0806)
        Me.Controls.Add(Me.a0805)
        Me.Controls.Add(Me.a0804)
        Me.Controls.Add(Me.a0803)
        Me.Controls.Add(Me.a0802)
        Me.Controls.Add(Me.a0801)
        Me.Controls.Add(Me.a0716)
        Me.Controls.Add(Me.a0715)
        Me.Controls.Add(Me.a0714)
        Me.Controls.Add(Me.a0713)
        Me.Controls.Add(Me.a0712)
        Me.Controls.Add(Me.a0711)
        Me.Controls.Add(Me.a0710)
        Me.Controls.Add(Me.a0709)
        Me.Controls.Add(Me.a0708)
        Me.Controls.Add(Me.a0707)
        Me.Controls.Add(Me.a0706)
        Me.Controls.Add(Me.a0705)
        Me.Controls.Add(Me.a0704)
        Me.Controls.Add(Me.a0703)
        Me.Controls.Add(Me.a0702)
        Me.Controls.Add(Me.a0701)
        Me.Controls.Add(Me.a0616)
        Me.Controls.Add(Me.a0615)
        Me.Controls.Add(Me.a0614)
        Me.Controls.Add(Me.a0613)
        Me.Controls.Add(Me.a0612)
        Me.Controls.Add(Me.a0611)
        Me.Controls.Add(Me.a0610)
        Me.Controls.Add(Me.a0609)
        Me.Controls.Add(Me.a0608)
        Me.Controls.Add(Me.a0607)
        Me.Controls.Add(Me.a0606)
        Me.Controls.Add(Me.a0605)
        Me.Controls.Add(Me.a0604)
        Me.Controls.Add(Me.a0603)
        Me.Controls.Add(Me.a0602)
        Me.Controls.Add(Me.a0601)
        Me.Controls.Add(Me.a0516)
        Me.Controls.Add(Me.a0515)
        Me.Controls.Add(Me.a0514)
        Me.Controls.Add(Me.a0513)
        Me.Controls.Add(Me.a0512)
        Me.Controls.Add(Me.a0511)
        Me.Controls.Add(Me.a0510)
        Me.Controls.Add(Me.a0509)
        Me.Controls.Add(Me.a0508)
        Me.Controls.Add(Me.a0507)
        Me.Controls.Add(Me.a0506)
        Me.Controls.Add(Me.a0505)
        Me.Controls.Add(Me.a0504)
        Me.Controls.Add(Me.a0503)
        Me.Controls.Add(Me.a0502)
        Me.Controls.Add(Me.a0501)
        Me.Controls.Add(Me.a0416)
        Me.Controls.Add(Me.a0415)
        Me.Controls.Add(Me.a0414)
        Me.Controls.Add(Me.a0413)
        Me.Controls.Add(Me.a0412)
        Me.Controls.Add(Me.a0411)
        Me.Controls.Add(Me.a0410)
        Me.Controls.Add(Me.a0409)
        Me.Controls.Add(Me.a0408)
        Me.Controls.Add(Me.a0407)
        Me.Controls.Add(Me.a0406)
        Me.Controls.Add(Me.a0405)
        Me.Controls.Add(Me.a0404)
        Me.Controls.Add(Me.a0403)
        Me.Controls.Add(Me.a0402)
        Me.Controls.Add(Me.a0401)
        Me.Controls.Add(Me.a0316)
        Me.Controls.Add(Me.a0315)
        Me.Controls.Add(Me.a0314)
        Me.Controls.Add(Me.a0313)
        Me.Controls.Add(Me.a0312)
        Me.Controls.Add(Me.a0311)
        Me.Controls.Add(Me.a0310)
        Me.Controls.Add(Me.a0309)
        Me.Controls.Add(Me.a0308)
        Me.Controls.Add(Me.a0307)
        Me.Controls.Add(Me.a0306)
        Me.Controls.Add(Me.a0305)
        Me.Controls.Add(Me.a0304)
        Me.Controls.Add(Me.a0303)
        Me.Controls.Add(Me.a0302)
        Me.Controls.Add(Me.a0301)
        Me.Controls.Add(Me.a0216)
        Me.Controls.Add(Me.a0215)
        Me.Controls.Add(Me.a0214)
        Me.Controls.Add(Me.a0213)
        Me.Controls.Add(Me.a0212)
        Me.Controls.Add(Me.a0211)
        Me.Controls.Add(Me.a0210)
        Me.Controls.Add(Me.a0209)
        Me.Controls.Add(Me.a0208)
        Me.Controls.Add(Me.a0207)
        Me.Controls.Add(Me.a0206)
        Me.Controls.Add(Me.a0205)
        Me.Controls.Add(Me.a0204)
        Me.Controls.Add(Me.a0203)
        Me.Controls.Add(Me.a0202)
        Me.Controls.Add(Me.a0201)
        Me.Controls.Add(Me.a0116)
        Me.Controls.Add(Me.a0115)
        Me.Controls.Add(Me.a0114)
        Me.Controls.Add(Me.a0113)
        Me.Controls.Add(Me.a0112)
        Me.Controls.Add(Me.a0111)
        Me.Controls.Add(Me.a0110)
        Me.Controls.Add(Me.a0109)
        Me.Controls.Add(Me.a0108)
        Me.Controls.Add(Me.a0107)
        Me.Controls.Add(Me.a0106)
        Me.Controls.Add(Me.a0105)
        Me.Controls.Add(Me.a0104)
        Me.Controls.Add(Me.a0103)
        Me.Controls.Add(Me.a0102)
        Me.Controls.Add(Me.a0101)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.Name = "Matrix"
        Me.Text = "Matrix16"
        CType(Me.tempo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.vibrato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.volume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.octave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.longnote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.boucle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
