Partial Class Principal
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Label123.Location = New System.Drawing.Point(53, 320)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(49, 14)
        Me.Label123.TabIndex = 61
        Me.Label123.Text = "Octobre"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(36, 292)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(66, 14)
        Me.Label124.TabIndex = 60
        Me.Label124.Text = "Septembre"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label136.Location = New System.Drawing.Point(70, 264)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(32, 14)
        Me.Label136.TabIndex = 59
        Me.Label136.Text = "Aout"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label137.Location = New System.Drawing.Point(61, 236)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(41, 14)
        Me.Label137.TabIndex = 58
        Me.Label137.Text = "Juillet"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label138.Location = New System.Drawing.Point(73, 208)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(29, 14)
        Me.Label138.TabIndex = 57
        Me.Label138.Text = "Juin"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label139.Location = New System.Drawing.Point(74, 180)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(28, 14)
        Me.Label139.TabIndex = 56
        Me.Label139.Text = "Mai"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label140.Location = New System.Drawing.Point(71, 152)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(31, 14)
        Me.Label140.TabIndex = 55
        Me.Label140.Text = "Avril"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label141.Location = New System.Drawing.Point(68, 124)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(34, 14)
        Me.Label141.TabIndex = 54
        Me.Label141.Text = "Mars"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label142.Location = New System.Drawing.Point(58, 96)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(44, 14)
        Me.Label142.TabIndex = 53
        Me.Label142.Text = "Février"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label143.Location = New System.Drawing.Point(57, 68)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(45, 14)
        Me.Label143.TabIndex = 52
        Me.Label143.Text = "Janvier"
        '
        'ReseauChoixEnergieProduite
        '
        Me.ReseauChoixEnergieProduite.FormattingEnabled = True
        Me.ReseauChoixEnergieProduite.Items.AddRange(New Object() {"Global", "Répartition par poste"})
        Me.ReseauChoixEnergieProduite.Location = New System.Drawing.Point(153, 19)
        Me.ReseauChoixEnergieProduite.Name = "ReseauChoixEnergieProduite"
        Me.ReseauChoixEnergieProduite.Size = New System.Drawing.Size(282, 21)
        Me.ReseauChoixEnergieProduite.TabIndex = 46
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.ReseauFinM)
        Me.GroupBox35.Controls.Add(Me.ReseauDebJ)
        Me.GroupBox35.Controls.Add(Me.ReseauFinJ)
        Me.GroupBox35.Controls.Add(Me.Label22)
        Me.GroupBox35.Controls.Add(Me.ReseauDebM)
        Me.GroupBox35.Controls.Add(Me.Label14)
        Me.GroupBox35.Location = New System.Drawing.Point(176, 6)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(164, 86)
        Me.GroupBox35.TabIndex = 6
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Période de chauffage"
        '
        'ReseauFinM
        '
        Me.ReseauFinM.BackColor = System.Drawing.Color.White
        Me.ReseauFinM.FormattingEnabled = True
        Me.ReseauFinM.Items.AddRange(New Object() {"Janvier", "Février", "Mars", "Avril", "Mai", "Juin", "Juillet", "Août", "Septembre", "Octobre", "Novembre", "Décembre"})
        Me.ReseauFinM.Location = New System.Drawing.Point(81, 51)
        Me.ReseauFinM.Name = "ReseauFinM"
        Me.ReseauFinM.Size = New System.Drawing.Size(77, 21)
        Me.ReseauFinM.TabIndex = 68
        '
        'ReseauDebJ
        '
        Me.ReseauDebJ.BackColor = System.Drawing.Color.White
        Me.ReseauDebJ.FormattingEnabled = True
        Me.ReseauDebJ.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.ReseauDebJ.Location = New System.Drawing.Point(36, 21)
        Me.ReseauDebJ.Name = "ReseauDebJ"
        Me.ReseauDebJ.Size = New System.Drawing.Size(39, 21)
        Me.ReseauDebJ.TabIndex = 65
        '
        'ReseauFinJ
        '
        Me.ReseauFinJ.BackColor = System.Drawing.Color.White
        Me.ReseauFinJ.FormattingEnabled = True
        Me.ReseauFinJ.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.ReseauFinJ.Location = New System.Drawing.Point(36, 51)
        Me.ReseauFinJ.Name = "ReseauFinJ"
        Me.ReseauFinJ.Size = New System.Drawing.Size(39, 21)
        Me.ReseauFinJ.TabIndex = 67
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(12, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(21, 13)
        Me.Label22.TabIndex = 63
        Me.Label22.Text = "Du"
        '
        'ReseauDebM
        '
        Me.ReseauDebM.BackColor = System.Drawing.Color.White
        Me.ReseauDebM.FormattingEnabled = True
        Me.ReseauDebM.Items.AddRange(New Object() {"Janvier", "Février", "Mars", "Avril", "Mai", "Juin", "Juillet", "Août", "Septembre", "Octobre", "Novembre", "Décembre"})
        Me.ReseauDebM.Location = New System.Drawing.Point(81, 21)
        Me.ReseauDebM.Name = "ReseauDebM"
        Me.ReseauDebM.Size = New System.Drawing.Size(77, 21)
        Me.ReseauDebM.TabIndex = 66
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(13, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 13)
        Me.Label14.TabIndex = 64
        Me.Label14.Text = "Au"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label13)
        Me.GroupBox33.Controls.Add(Me.Label9)
        Me.GroupBox33.Controls.Add(Me.ReseauMeteoTextRef)
        Me.GroupBox33.Controls.Add(Me.ReseauMeteoSite)
        Me.GroupBox33.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(164, 86)
        Me.GroupBox33.TabIndex = 5
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Météo"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(12, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 15)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "Text base [°C] : "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(7, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 15)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Site : "
        '
        'ReseauMeteoTextRef
        '
        Me.ReseauMeteoTextRef.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReseauMeteoTextRef.Location = New System.Drawing.Point(102, 49)
        Me.ReseauMeteoTextRef.Name = "ReseauMeteoTextRef"
        Me.ReseauMeteoTextRef.ReadOnly = True
        Me.ReseauMeteoTextRef.Size = New System.Drawing.Size(56, 20)
        Me.ReseauMeteoTextRef.TabIndex = 47
        '
        'ReseauMeteoSite
        '
        Me.ReseauMeteoSite.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReseauMeteoSite.Location = New System.Drawing.Point(45, 21)
        Me.ReseauMeteoSite.Name = "ReseauMeteoSite"
        Me.ReseauMeteoSite.ReadOnly = True
        Me.ReseauMeteoSite.Size = New System.Drawing.Size(113, 20)
        Me.ReseauMeteoSite.TabIndex = 46
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(381, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(210, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Création du fichier réseau"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.GroupBox40)
        Me.GroupBox34.Controls.Add(Me.GroupBox37)
        Me.GroupBox34.Location = New System.Drawing.Point(6, 98)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(625, 530)
        Me.GroupBox34.TabIndex = 6
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Profil de températures et débit réseau"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.GroupBox47)
        Me.GroupBox40.Controls.Add(Me.GroupBox48)
        Me.GroupBox40.Controls.Add(Me.GroupBox46)
        Me.GroupBox40.Controls.Add(Me.ReseauChoixTret)
        Me.GroupBox40.Location = New System.Drawing.Point(328, 22)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(303, 502)
        Me.GroupBox40.TabIndex = 8
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Température de retour"
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.GroupBox41)
        Me.GroupBox47.Controls.Add(Me.GroupBox42)
        Me.GroupBox47.Location = New System.Drawing.Point(6, 230)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(290, 198)
        Me.GroupBox47.TabIndex = 53
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Débit variable - Température variable"
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.ReseauQretVarVar)
        Me.GroupBox41.Controls.Add(Me.ReseauTretVar3)
        Me.GroupBox41.Controls.Add(Me.Label130)
        Me.GroupBox41.Controls.Add(Me.ReseauTretextVar3)
        Me.GroupBox41.Controls.Add(Me.Label125)
        Me.GroupBox41.Controls.Add(Me.Label126)
        Me.GroupBox41.Controls.Add(Me.ReseauTretVar2)
        Me.GroupBox41.Controls.Add(Me.ReseauTretextVar2)
        Me.GroupBox41.Controls.Add(Me.ReseauTretVar1)
        Me.GroupBox41.Controls.Add(Me.ReseauTretextVar1)
        Me.GroupBox41.Location = New System.Drawing.Point(149, 21)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(135, 169)
        Me.GroupBox41.TabIndex = 55
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Valeur hors période de chauffe"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(-1, 141)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(85, 15)
        Me.Label130.TabIndex = 61
        Me.Label130.Text = "Dmin [m3/h] : "
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(67, 36)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(68, 15)
        Me.Label125.TabIndex = 59
        Me.Label125.Text = "Tretour [°C]"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(11, 36)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(50, 15)
        Me.Label126.TabIndex = 54
        Me.Label126.Text = "Text [°C]"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.ReseauQretVarVarC)
        Me.GroupBox42.Controls.Add(Me.Label129)
        Me.GroupBox42.Controls.Add(Me.ReseauTretVar3C)
        Me.GroupBox42.Controls.Add(Me.ReseauTretextVar3C)
        Me.GroupBox42.Controls.Add(Me.Label127)
        Me.GroupBox42.Controls.Add(Me.Label128)
        Me.GroupBox42.Controls.Add(Me.ReseauTretVar2C)
        Me.GroupBox42.Controls.Add(Me.ReseauTretextVar2C)
        Me.GroupBox42.Controls.Add(Me.ReseauTretVar1C)
        Me.GroupBox42.Controls.Add(Me.ReseauTretextVar1C)
        Me.GroupBox42.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(135, 169)
        Me.GroupBox42.TabIndex = 54
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Valeur période de chauffe"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(-1, 141)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(85, 15)
        Me.Label129.TabIndex = 59
        Me.Label129.Text = "Dmin [m3/h] : "
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Location = New System.Drawing.Point(67, 36)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(68, 15)
        Me.Label127.TabIndex = 53
        Me.Label127.Text = "Tretour [°C]"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(11, 36)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(50, 15)
        Me.Label128.TabIndex = 49
        Me.Label128.Text = "Text [°C]"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.Label133)
        Me.GroupBox48.Controls.Add(Me.ReseauQretVarFixe)
        Me.GroupBox48.Controls.Add(Me.ReseauTretFixeC)
        Me.GroupBox48.Controls.Add(Me.Label134)
        Me.GroupBox48.Controls.Add(Me.Label135)
        Me.GroupBox48.Controls.Add(Me.ReseauTretFixe)
        Me.GroupBox48.Location = New System.Drawing.Point(6, 116)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(290, 114)
        Me.GroupBox48.TabIndex = 59
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Débit variable - Température fixe"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label133.Location = New System.Drawing.Point(95, 85)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(134, 15)
        Me.Label133.TabIndex = 57
        Me.Label133.Text = "Débit minimal [m3/h] : "
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label134.Location = New System.Drawing.Point(51, 25)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(178, 15)
        Me.Label134.TabIndex = 53
        Me.Label134.Text = "Valeur période de chauffe [°C] : "
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label135.Location = New System.Drawing.Point(23, 55)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(206, 15)
        Me.Label135.TabIndex = 55
        Me.Label135.Text = "Valeur hors période de chauffe [°C] : "
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Label131)
        Me.GroupBox46.Controls.Add(Me.ReseauQretFixeC)
        Me.GroupBox46.Controls.Add(Me.Label132)
        Me.GroupBox46.Controls.Add(Me.ReseauQretFixe)
        Me.GroupBox46.Location = New System.Drawing.Point(6, 42)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(290, 74)
        Me.GroupBox46.TabIndex = 8
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Débit fixe"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label131.Location = New System.Drawing.Point(34, 19)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(196, 15)
        Me.Label131.TabIndex = 49
        Me.Label131.Text = "Valeur période de chauffe [m3/h] : "
        '
        'ReseauQretFixeC
        '
        Me.ReseauQretFixeC.BackColor = System.Drawing.Color.White
        Me.ReseauQretFixeC.Location = New System.Drawing.Point(232, 15)
        Me.ReseauQretFixeC.Name = "ReseauQretFixeC"
        Me.ReseauQretFixeC.Size = New System.Drawing.Size(50, 20)
        Me.ReseauQretFixeC.TabIndex = 50
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label132.Location = New System.Drawing.Point(6, 49)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(224, 15)
        Me.Label132.TabIndex = 51
        Me.Label132.Text = "Valeur hors période de chauffe [m3/h] : "
        '
        'ReseauQretFixe
        '
        Me.ReseauQretFixe.BackColor = System.Drawing.Color.White
        Me.ReseauQretFixe.Location = New System.Drawing.Point(232, 45)
        Me.ReseauQretFixe.Name = "ReseauQretFixe"
        Me.ReseauQretFixe.Size = New System.Drawing.Size(50, 20)
        Me.ReseauQretFixe.TabIndex = 52
        '
        'ReseauChoixTret
        '
        Me.ReseauChoixTret.FormattingEnabled = True
        Me.ReseauChoixTret.Items.AddRange(New Object() {"Débit fixe - Température variable", "Débit variable - Température fixe", "Débit variable - Température variable"})
        Me.ReseauChoixTret.Location = New System.Drawing.Point(6, 19)
        Me.ReseauChoixTret.Name = "ReseauChoixTret"
        Me.ReseauChoixTret.Size = New System.Drawing.Size(291, 21)
        Me.ReseauChoixTret.TabIndex = 49
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.GroupBox44)
        Me.GroupBox37.Controls.Add(Me.ReseauChoixTdep)
        Me.GroupBox37.Controls.Add(Me.GroupBox43)
        Me.GroupBox37.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(303, 502)
        Me.GroupBox37.TabIndex = 8
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Température de départ"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.GroupBox39)
        Me.GroupBox44.Controls.Add(Me.GroupBox38)
        Me.GroupBox44.Location = New System.Drawing.Point(6, 133)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(290, 142)
        Me.GroupBox44.TabIndex = 10
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Variable"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Label118)
        Me.GroupBox39.Controls.Add(Me.Label119)
        Me.GroupBox39.Controls.Add(Me.ReseauTdepVar2)
        Me.GroupBox39.Controls.Add(Me.ReseauTdepextVar2)
        Me.GroupBox39.Controls.Add(Me.ReseauTdepVar1)
        Me.GroupBox39.Controls.Add(Me.ReseauTdepextVar1)
        Me.GroupBox39.Location = New System.Drawing.Point(150, 21)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(133, 113)
        Me.GroupBox39.TabIndex = 9
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Valeur hors période de chauffe"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(63, 36)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(70, 15)
        Me.Label118.TabIndex = 59
        Me.Label118.Text = "Tdépart [°C]"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(11, 35)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(50, 15)
        Me.Label119.TabIndex = 54
        Me.Label119.Text = "Text [°C]"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Label117)
        Me.GroupBox38.Controls.Add(Me.Label111)
        Me.GroupBox38.Controls.Add(Me.ReseauTdepVar2C)
        Me.GroupBox38.Controls.Add(Me.ReseauTdepextVar2C)
        Me.GroupBox38.Controls.Add(Me.ReseauTdepVar1C)
        Me.GroupBox38.Controls.Add(Me.ReseauTdepextVar1C)
        Me.GroupBox38.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(133, 113)
        Me.GroupBox38.TabIndex = 8
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Valeur période de chauffe"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(63, 36)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(70, 15)
        Me.Label117.TabIndex = 53
        Me.Label117.Text = "Tdépart [°C]"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(11, 35)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(50, 15)
        Me.Label111.TabIndex = 49
        Me.Label111.Text = "Text [°C]"
        '
        'ReseauChoixTdep
        '
        Me.ReseauChoixTdep.FormattingEnabled = True
        Me.ReseauChoixTdep.Items.AddRange(New Object() {"Fixe", "Variable"})
        Me.ReseauChoixTdep.Location = New System.Drawing.Point(6, 25)
        Me.ReseauChoixTdep.Name = "ReseauChoixTdep"
        Me.ReseauChoixTdep.Size = New System.Drawing.Size(291, 21)
        Me.ReseauChoixTdep.TabIndex = 46
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Label40)
        Me.GroupBox43.Controls.Add(Me.Label34)
        Me.GroupBox43.Controls.Add(Me.ReseauTdepFixe)
        Me.GroupBox43.Controls.Add(Me.ReseauTdepFixeC)
        Me.GroupBox43.Location = New System.Drawing.Point(6, 53)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(290, 80)
        Me.GroupBox43.TabIndex = 9
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Fixe"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(40, 52)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(184, 15)
        Me.Label40.TabIndex = 47
        Me.Label40.Text = "Valeur hors période de chauffe : "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(68, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(156, 15)
        Me.Label34.TabIndex = 44
        Me.Label34.Text = "Valeur période de chauffe : "
        '
        'Résultats
        '
        Me.Résultats.Controls.Add(Me.GroupBox61)
        Me.Résultats.Controls.Add(Me.GroupBox60)
        Me.Résultats.Controls.Add(Me.GroupBox59)
        Me.Résultats.Controls.Add(Me.GroupBox58)
        Me.Résultats.Location = New System.Drawing.Point(4, 23)
        Me.Résultats.Name = "Résultats"
        Me.Résultats.Padding = New System.Windows.Forms.Padding(3)
        Me.Résultats.Size = New System.Drawing.Size(1240, 634)
        Me.Résultats.TabIndex = 0
        Me.Résultats.Text = "Résultats"
        Me.Résultats.UseVisualStyleBackColor = True
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.Chart_Monotone)
        Me.GroupBox61.Location = New System.Drawing.Point(621, 329)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(613, 299)
        Me.GroupBox61.TabIndex = 5
        Me.GroupBox61.TabStop = False
        '
        'Chart_Monotone
        '
        ChartArea4.AxisX.Maximum = 8760.0R
        ChartArea4.AxisX.Minimum = 0.0R
        ChartArea4.AxisX.Title = "Heures cumulées [h]"
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.Title = "Puissance [kW]"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.Name = "ChartArea1"
        Me.Chart_Monotone.ChartAreas.Add(ChartArea4)
        Legend4.Alignment = System.Drawing.StringAlignment.Center
        Legend4.Name = "Legend1"
        Me.Chart_Monotone.Legends.Add(Legend4)
        Me.Chart_Monotone.Location = New System.Drawing.Point(6, 21)
        Me.Chart_Monotone.Name = "Chart_Monotone"
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedArea
        Series5.Legend = "Legend1"
        Series5.Name = "Pertes"
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedArea
        Series6.Legend = "Legend1"
        Series6.Name = "Usage Fixe"
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedArea
        Series7.Legend = "Legend1"
        Series7.Name = "ECS"
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedArea
        Series8.Legend = "Legend1"
        Series8.Name = "Chauffage"
        Me.Chart_Monotone.Series.Add(Series5)
        Me.Chart_Monotone.Series.Add(Series6)
        Me.Chart_Monotone.Series.Add(Series7)
        Me.Chart_Monotone.Series.Add(Series8)
        Me.Chart_Monotone.Size = New System.Drawing.Size(600, 264)
        Me.Chart_Monotone.TabIndex = 0
        Me.Chart_Monotone.Text = "Chart4"
        Title4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title4.Name = "Monotone"
        Title4.Text = "Monotone"
        Me.Chart_Monotone.Titles.Add(Title4)
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.Chart_ProfilDeCharge)
        Me.GroupBox60.Location = New System.Drawing.Point(6, 329)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(609, 299)
        Me.GroupBox60.TabIndex = 4
        Me.GroupBox60.TabStop = False
        '
        'Chart_ProfilDeCharge
        '
        ChartArea3.AxisX.Maximum = 8760.0R
        ChartArea3.AxisX.Minimum = 0.0R
        ChartArea3.AxisX.Title = "Heures de l'année [h]"
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY.Title = "Puissance [kW]"
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY2.MajorGrid.Enabled = False
        ChartArea3.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea3.AxisY2.Title = "Température [°C]"
        ChartArea3.AxisY2.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.Name = "ChartArea1"
        Me.Chart_ProfilDeCharge.ChartAreas.Add(ChartArea3)
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.Name = "Legend1"
        Me.Chart_ProfilDeCharge.Legends.Add(Legend3)
        Me.Chart_ProfilDeCharge.Location = New System.Drawing.Point(6, 21)
        Me.Chart_ProfilDeCharge.Name = "Chart_ProfilDeCharge"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Legend = "Legend1"
        Series1.LegendText = "Température Extérieure"
        Series1.MarkerSize = 2
        Series1.Name = "Témpérature Extérieure"
        Series1.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Legend = "Legend1"
        Series2.MarkerSize = 2
        Series2.Name = "Chauffage"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Legend = "Legend1"
        Series3.MarkerSize = 2
        Series3.Name = "ECS"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Legend = "Legend1"
        Series4.MarkerSize = 2
        Series4.Name = "Usage Fixe"
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series9.Legend = "Legend1"
        Series9.MarkerSize = 2
        Series9.Name = "Pertes"
        Me.Chart_ProfilDeCharge.Series.Add(Series1)
        Me.Chart_ProfilDeCharge.Series.Add(Series2)
        Me.Chart_ProfilDeCharge.Series.Add(Series3)
        Me.Chart_ProfilDeCharge.Series.Add(Series4)
        Me.Chart_ProfilDeCharge.Series.Add(Series9)
        Me.Chart_ProfilDeCharge.Size = New System.Drawing.Size(597, 264)
        Me.Chart_ProfilDeCharge.TabIndex = 5
        Me.Chart_ProfilDeCharge.Text = "Chart3"
        Title3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title3.Name = "Title1"
        Title3.Text = "Profil de charge"
        Me.Chart_ProfilDeCharge.Titles.Add(Title3)
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.Chart_DonneesReseau)
        Me.GroupBox59.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(609, 317)
        Me.GroupBox59.TabIndex = 3
        Me.GroupBox59.TabStop = False
        '
        'Chart_DonneesReseau
        '
        ChartArea2.AxisX.Maximum = 40.0R
        ChartArea2.AxisX.Minimum = -20.0R
        ChartArea2.AxisX.Title = "Température extérieure [°C]"
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY.Title = "Température du réseau [°C]"
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Transparent
        ChartArea2.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea2.AxisY2.Title = "Débit [m3/h]"
        ChartArea2.AxisY2.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.Name = "ChartArea1"
        Me.Chart_DonneesReseau.ChartAreas.Add(ChartArea2)
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.Name = "Legend1"
        Me.Chart_DonneesReseau.Legends.Add(Legend2)
        Me.Chart_DonneesReseau.Location = New System.Drawing.Point(6, 13)
        Me.Chart_DonneesReseau.Name = "Chart_DonneesReseau"
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series10.Legend = "Legend1"
        Series10.MarkerSize = 3
        Series10.Name = "Tdépart réseau"
        Series10.Points.Add(DataPoint1)
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series11.Legend = "Legend1"
        Series11.MarkerSize = 3
        Series11.Name = "Tretour réseau"
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series12.Legend = "Legend1"
        Series12.Name = "Débit"
        Series12.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart_DonneesReseau.Series.Add(Series10)
        Me.Chart_DonneesReseau.Series.Add(Series11)
        Me.Chart_DonneesReseau.Series.Add(Series12)
        Me.Chart_DonneesReseau.Size = New System.Drawing.Size(597, 294)
        Me.Chart_DonneesReseau.TabIndex = 0
        Me.Chart_DonneesReseau.Text = "Chart1"
    End Sub

End Class
