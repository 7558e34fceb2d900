Partial Class Principal
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.GroupBox8.Controls.Add(Me.NombreCapteur)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 16)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(544, 187)
        Me.GroupBox8.TabIndex = 32
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Capteurs"
        Me.GroupBox5.Controls.Add(Me.SEntreeUnitaire)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Eta0)
        Me.GroupBox5.Controls.Add(Me.a1)
        Me.GroupBox5.Controls.Add(Me.a2)
        Me.GroupBox5.Location = New System.Drawing.Point(5, 106)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(534, 76)
        Me.GroupBox5.TabIndex = 49
        Me.GroupBox5.TabStop = False
        Me.SEntreeUnitaire.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SEntreeUnitaire.Location = New System.Drawing.Point(469, 46)
        Me.SEntreeUnitaire.Name = "SEntreeUnitaire"
        Me.SEntreeUnitaire.ReadOnly = True
        Me.SEntreeUnitaire.Size = New System.Drawing.Size(59, 22)
        Me.SEntreeUnitaire.TabIndex = 31
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(303, 50)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(164, 15)
        Me.Label41.TabIndex = 30
        Me.Label41.Text = "Surface Entrée Unitaire (m²) :"
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(46, 23)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(157, 15)
        Me.Label44.TabIndex = 24
        Me.Label44.Text = "Coefficient optique eta0 (-) :"
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(6, 50)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(197, 15)
        Me.Label43.TabIndex = 26
        Me.Label43.Text = "Coefficient de pertes a1 (W/m².°C) :"
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(266, 23)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(201, 15)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = "Coefficient de pertes a2 (W/m².°C²) :"
        Me.Eta0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Eta0.Location = New System.Drawing.Point(205, 19)
        Me.Eta0.Name = "Eta0"
        Me.Eta0.ReadOnly = True
        Me.Eta0.Size = New System.Drawing.Size(59, 22)
        Me.Eta0.TabIndex = 25
        Me.a1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.a1.Location = New System.Drawing.Point(205, 46)
        Me.a1.Name = "a1"
        Me.a1.ReadOnly = True
        Me.a1.Size = New System.Drawing.Size(59, 22)
        Me.a1.TabIndex = 27
        Me.a2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.a2.Location = New System.Drawing.Point(469, 19)
        Me.a2.Name = "a2"
        Me.a2.ReadOnly = True
        Me.a2.Size = New System.Drawing.Size(59, 22)
        Me.a2.TabIndex = 29
        Me.Azimuth.BackColor = System.Drawing.Color.White
        Me.Azimuth.Location = New System.Drawing.Point(473, 78)
        Me.Azimuth.Name = "Azimuth"
        Me.Azimuth.Size = New System.Drawing.Size(59, 22)
        Me.Azimuth.TabIndex = 38
        Me.SEntreeTotale.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SEntreeTotale.Location = New System.Drawing.Point(473, 51)
        Me.SEntreeTotale.Name = "SEntreeTotale"
        Me.SEntreeTotale.ReadOnly = True
        Me.SEntreeTotale.Size = New System.Drawing.Size(59, 22)
        Me.SEntreeTotale.TabIndex = 34
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(5, 21)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 15)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "Capteur :"
        Me.ComboNomCapteur.BackColor = System.Drawing.Color.White
        Me.ComboNomCapteur.FormattingEnabled = True
        Me.ComboNomCapteur.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5"})
        Me.ComboNomCapteur.Location = New System.Drawing.Point(63, 18)
        Me.ComboNomCapteur.Name = "ComboNomCapteur"
        Me.ComboNomCapteur.Size = New System.Drawing.Size(451, 22)
        Me.ComboNomCapteur.TabIndex = 18
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(47, 82)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(161, 15)
        Me.Label50.TabIndex = 35
        Me.Label50.Text = "Inclinaison des capteurs (°):"
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(290, 55)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(181, 15)
        Me.Label46.TabIndex = 33
        Me.Label46.Text = "Surface totale de capteurs (m²) :"
        Me.Slope.BackColor = System.Drawing.Color.White
        Me.Slope.Location = New System.Drawing.Point(210, 78)
        Me.Slope.Name = "Slope"
        Me.Slope.Size = New System.Drawing.Size(59, 22)
        Me.Slope.TabIndex = 36
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(307, 82)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(164, 15)
        Me.Label51.TabIndex = 37
        Me.Label51.Text = "Orientation des capteurs (°) :"
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(85, 55)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(123, 15)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = "Nombre de capteurs :"
        Me.NombreCapteur.BackColor = System.Drawing.Color.White
        Me.NombreCapteur.Location = New System.Drawing.Point(210, 51)
        Me.NombreCapteur.Name = "NombreCapteur"
        Me.NombreCapteur.Size = New System.Drawing.Size(59, 22)
        Me.NombreCapteur.TabIndex = 19
        Me.GroupBox22.Controls.Add(Me.PictureBox25)
        Me.GroupBox22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox22.Location = New System.Drawing.Point(569, 260)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(673, 401)
        Me.GroupBox22.TabIndex = 17
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Schéma de principe de l'installation"
        Me.PictureBox25.Image = My.Resources.Resources.installationSolaire
        Me.PictureBox25.Location = New System.Drawing.Point(73, 22)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(536, 373)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 0
        Me.PictureBox25.TabStop = False
        Me.GroupBox3.Controls.Add(Me.GroupBox28)
        Me.GroupBox3.Controls.Add(Me.GroupBox29)
        Me.GroupBox3.Location = New System.Drawing.Point(568, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(678, 248)
        Me.GroupBox3.TabIndex = 52
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Appoints"
        Me.GroupBox28.Controls.Add(Me.FinMaintenanceBoisMois)
        Me.GroupBox28.Controls.Add(Me.FinMaintenanceBoisJour)
        Me.GroupBox28.Controls.Add(Me.DebutMaintenanceBoisMois)
        Me.GroupBox28.Controls.Add(Me.DebutMaintenanceBoisJour)
        Me.GroupBox28.Controls.Add(Me.ComboMaintenanceAnnuelleBois)
        Me.GroupBox28.Controls.Add(Me.ComboEnergieAppoint1)
        Me.GroupBox28.Controls.Add(Me.Label24)
        Me.GroupBox28.Controls.Add(Me.Label101)
        Me.GroupBox28.Controls.Add(Me.Label35)
        Me.GroupBox28.Controls.Add(Me.Label23)
        Me.GroupBox28.Controls.Add(Me.ComboMaintenanceReguliereBois)
        Me.GroupBox28.Controls.Add(Me.Label20)
        Me.GroupBox28.Controls.Add(Me.Label19)
        Me.GroupBox28.Controls.Add(Me.Efficiency1)
        Me.GroupBox28.Controls.Add(Me.PuissanceMaxBois)
        Me.GroupBox28.Controls.Add(Me.Label21)
        Me.GroupBox28.Location = New System.Drawing.Point(5, 18)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(332, 224)
        Me.GroupBox28.TabIndex = 53
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Appoint 1 "
        Me.FinMaintenanceBoisMois.BackColor = System.Drawing.Color.White
        Me.FinMaintenanceBoisMois.FormattingEnabled = True
        Me.FinMaintenanceBoisMois.Items.AddRange(New Object() {"Janvier", "Février", "Mars", "Avril", "Mai", "Juin", "Juillet", "Août", "Septembre", "Octobre", "Novembre", "Décembre"})
        Me.FinMaintenanceBoisMois.Location = New System.Drawing.Point(241, 161)
        Me.FinMaintenanceBoisMois.Name = "FinMaintenanceBoisMois"
        Me.FinMaintenanceBoisMois.Size = New System.Drawing.Size(77, 22)
        Me.FinMaintenanceBoisMois.TabIndex = 62
        Me.FinMaintenanceBoisJour.BackColor = System.Drawing.Color.White
        Me.FinMaintenanceBoisJour.FormattingEnabled = True
        Me.FinMaintenanceBoisJour.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.FinMaintenanceBoisJour.Location = New System.Drawing.Point(196, 161)
        Me.FinMaintenanceBoisJour.Name = "FinMaintenanceBoisJour"
        Me.FinMaintenanceBoisJour.Size = New System.Drawing.Size(39, 22)
        Me.FinMaintenanceBoisJour.TabIndex = 61
        Me.DebutMaintenanceBoisMois.BackColor = System.Drawing.Color.White
        Me.DebutMaintenanceBoisMois.FormattingEnabled = True
        Me.DebutMaintenanceBoisMois.Items.AddRange(New Object() {"Janvier", "Février", "Mars", "Avril", "Mai", "Juin", "Juillet", "Août", "Septembre", "Octobre", "Novembre", "Décembre"})
        Me.DebutMaintenanceBoisMois.Location = New System.Drawing.Point(241, 131)
        Me.DebutMaintenanceBoisMois.Name = "DebutMaintenanceBoisMois"
        Me.DebutMaintenanceBoisMois.Size = New System.Drawing.Size(77, 22)
        Me.DebutMaintenanceBoisMois.TabIndex = 60
        Me.DebutMaintenanceBoisJour.BackColor = System.Drawing.Color.White
        Me.DebutMaintenanceBoisJour.FormattingEnabled = True
        Me.DebutMaintenanceBoisJour.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.DebutMaintenanceBoisJour.Location = New System.Drawing.Point(196, 131)
        Me.DebutMaintenanceBoisJour.Name = "DebutMaintenanceBoisJour"
        Me.DebutMaintenanceBoisJour.Size = New System.Drawing.Size(39, 22)
        Me.DebutMaintenanceBoisJour.TabIndex = 59
        Me.ComboMaintenanceAnnuelleBois.BackColor = System.Drawing.Color.White
        Me.ComboMaintenanceAnnuelleBois.FormattingEnabled = True
        Me.ComboMaintenanceAnnuelleBois.Items.AddRange(New Object() {"Non", "Oui"})
        Me.ComboMaintenanceAnnuelleBois.Location = New System.Drawing.Point(214, 102)
        Me.ComboMaintenanceAnnuelleBois.Name = "ComboMaintenanceAnnuelleBois"
        Me.ComboMaintenanceAnnuelleBois.Size = New System.Drawing.Size(104, 22)
        Me.ComboMaintenanceAnnuelleBois.TabIndex = 58
        Me.ComboEnergieAppoint1.BackColor = System.Drawing.Color.White
        Me.ComboEnergieAppoint1.FormattingEnabled = True
        Me.ComboEnergieAppoint1.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5"})
        Me.ComboEnergieAppoint1.Location = New System.Drawing.Point(86, 16)
        Me.ComboEnergieAppoint1.Name = "ComboEnergieAppoint1"
        Me.ComboEnergieAppoint1.Size = New System.Drawing.Size(232, 22)
        Me.ComboEnergieAppoint1.TabIndex = 33
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(17, 195)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(141, 14)
        Me.Label24.TabIndex = 57
        Me.Label24.Text = "Maintenance régulière : "
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(3, 20)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(81, 15)
        Me.Label101.TabIndex = 32
        Me.Label101.Text = "Combustible :"
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(173, 165)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(21, 14)
        Me.Label35.TabIndex = 56
        Me.Label35.Text = "Au"
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(172, 135)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 14)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "Du"
        Me.ComboMaintenanceReguliereBois.BackColor = System.Drawing.Color.White
        Me.ComboMaintenanceReguliereBois.FormattingEnabled = True
        Me.ComboMaintenanceReguliereBois.Items.AddRange(New Object() {"Aucune", "1 jour par semaine", "2 jour par mois", "1 jour par mois"})
        Me.ComboMaintenanceReguliereBois.Location = New System.Drawing.Point(160, 191)
        Me.ComboMaintenanceReguliereBois.Name = "ComboMaintenanceReguliereBois"
        Me.ComboMaintenanceReguliereBois.Size = New System.Drawing.Size(158, 22)
        Me.ComboMaintenanceReguliereBois.TabIndex = 52
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(71, 106)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(141, 14)
        Me.Label20.TabIndex = 52
        Me.Label20.Text = "Maintenance annuelle : "
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(53, 49)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(159, 14)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "Puissance nominale (MW) : "
        Me.Efficiency1.BackColor = System.Drawing.Color.White
        Me.Efficiency1.Location = New System.Drawing.Point(241, 74)
        Me.Efficiency1.Name = "Efficiency1"
        Me.Efficiency1.Size = New System.Drawing.Size(77, 22)
        Me.Efficiency1.TabIndex = 51
        Me.PuissanceMaxBois.BackColor = System.Drawing.Color.White
        Me.PuissanceMaxBois.Location = New System.Drawing.Point(214, 45)
        Me.PuissanceMaxBois.Name = "PuissanceMaxBois"
        Me.PuissanceMaxBois.Size = New System.Drawing.Size(104, 22)
        Me.PuissanceMaxBois.TabIndex = 49
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(166, 78)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 14)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "rendement :"
        Me.GroupBox29.Controls.Add(Me.Label10)
        Me.GroupBox29.Controls.Add(Me.Label12)
        Me.GroupBox29.Controls.Add(Me.ComboEnergieAppoint2)
        Me.GroupBox29.Controls.Add(Me.FinMaintenanceGazMois)
        Me.GroupBox29.Controls.Add(Me.FinMaintenanceGazJour)
        Me.GroupBox29.Controls.Add(Me.DebutMaintenanceGazMois)
        Me.GroupBox29.Controls.Add(Me.DebutMaintenanceGazJour)
        Me.GroupBox29.Controls.Add(Me.Label36)
        Me.GroupBox29.Controls.Add(Me.Label37)
        Me.GroupBox29.Controls.Add(Me.ComboMaintenanceAnnuelleGaz)
        Me.GroupBox29.Controls.Add(Me.Label32)
        Me.GroupBox29.Controls.Add(Me.ComboMaintenanceReguliereGaz)
        Me.GroupBox29.Controls.Add(Me.Label38)
        Me.GroupBox29.Controls.Add(Me.Label18)
        Me.GroupBox29.Controls.Add(Me.Efficiency2)
        Me.GroupBox29.Controls.Add(Me.PuissanceMaxGaz)
        Me.GroupBox29.Location = New System.Drawing.Point(343, 18)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(330, 224)
        Me.GroupBox29.TabIndex = 54
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Appoint 2"
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(3, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 15)
        Me.Label10.TabIndex = 63
        Me.Label10.Text = "Combustible :"
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(166, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 14)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "rendement :"
        Me.ComboEnergieAppoint2.BackColor = System.Drawing.Color.White
        Me.ComboEnergieAppoint2.FormattingEnabled = True
        Me.ComboEnergieAppoint2.Items.AddRange(New Object() {"Aucun", "Type 1", "Type 2", "Type 3", "Type 4", "Type 5"})
        Me.ComboEnergieAppoint2.Location = New System.Drawing.Point(86, 16)
        Me.ComboEnergieAppoint2.Name = "ComboEnergieAppoint2"
        Me.ComboEnergieAppoint2.Size = New System.Drawing.Size(230, 22)
        Me.ComboEnergieAppoint2.TabIndex = 74
        Me.FinMaintenanceGazMois.BackColor = System.Drawing.Color.White
        Me.FinMaintenanceGazMois.FormattingEnabled = True
        Me.FinMaintenanceGazMois.Items.AddRange(New Object() {"Janvier", "Février", "Mars", "Avril", "Mai", "Juin", "Juillet", "Août", "Septembre", "Octobre", "Novembre", "Décembre"})
        Me.FinMaintenanceGazMois.Location = New System.Drawing.Point(239, 161)
        Me.FinMaintenanceGazMois.Name = "FinMaintenanceGazMois"
        Me.FinMaintenanceGazMois.Size = New System.Drawing.Size(77, 22)
        Me.FinMaintenanceGazMois.TabIndex = 72
        Me.FinMaintenanceGazJour.BackColor = System.Drawing.Color.White
        Me.FinMaintenanceGazJour.FormattingEnabled = True
        Me.FinMaintenanceGazJour.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.FinMaintenanceGazJour.Location = New System.Drawing.Point(194, 161)
        Me.FinMaintenanceGazJour.Name = "FinMaintenanceGazJour"
        Me.FinMaintenanceGazJour.Size = New System.Drawing.Size(39, 22)
        Me.FinMaintenanceGazJour.TabIndex = 71
        Me.DebutMaintenanceGazMois.BackColor = System.Drawing.Color.White
        Me.DebutMaintenanceGazMois.FormattingEnabled = True
        Me.DebutMaintenanceGazMois.Items.AddRange(New Object() {"Janvier", "Février", "Mars", "Avril", "Mai", "Juin", "Juillet", "Août", "Septembre", "Octobre", "Novembre", "Décembre"})
        Me.DebutMaintenanceGazMois.Location = New System.Drawing.Point(239, 131)
        Me.DebutMaintenanceGazMois.Name = "DebutMaintenanceGazMois"
        Me.DebutMaintenanceGazMois.Size = New System.Drawing.Size(77, 22)
        Me.DebutMaintenanceGazMois.TabIndex = 70
        Me.DebutMaintenanceGazJour.BackColor = System.Drawing.Color.White
        Me.DebutMaintenanceGazJour.FormattingEnabled = True
        Me.DebutMaintenanceGazJour.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.DebutMaintenanceGazJour.Location = New System.Drawing.Point(194, 131)
        Me.DebutMaintenanceGazJour.Name = "DebutMaintenanceGazJour"
        Me.DebutMaintenanceGazJour.Size = New System.Drawing.Size(39, 22)
        Me.DebutMaintenanceGazJour.TabIndex = 69
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(171, 165)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(21, 14)
        Me.Label36.TabIndex = 68
        Me.Label36.Text = "Au"
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(170, 135)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(22, 14)
        Me.Label37.TabIndex = 67
        Me.Label37.Text = "Du"
        Me.ComboMaintenanceAnnuelleGaz.BackColor = System.Drawing.Color.White
        Me.ComboMaintenanceAnnuelleGaz.FormattingEnabled = True
        Me.ComboMaintenanceAnnuelleGaz.Items.AddRange(New Object() {"Non", "Oui"})
        Me.ComboMaintenanceAnnuelleGaz.Location = New System.Drawing.Point(212, 102)
        Me.ComboMaintenanceAnnuelleGaz.Name = "ComboMaintenanceAnnuelleGaz"
        Me.ComboMaintenanceAnnuelleGaz.Size = New System.Drawing.Size(104, 22)
        Me.ComboMaintenanceAnnuelleGaz.TabIndex = 66
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(16, 195)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(141, 14)
        Me.Label32.TabIndex = 65
        Me.Label32.Text = "Maintenance régulière : "
        Me.ComboMaintenanceReguliereGaz.BackColor = System.Drawing.Color.White
        Me.ComboMaintenanceReguliereGaz.FormattingEnabled = True
        Me.ComboMaintenanceReguliereGaz.Items.AddRange(New Object() {"Aucune", "1 jour par semaine", "2 jour par mois", "1 jour par mois"})
        Me.ComboMaintenanceReguliereGaz.Location = New System.Drawing.Point(159, 191)
        Me.ComboMaintenanceReguliereGaz.Name = "ComboMaintenanceReguliereGaz"
        Me.ComboMaintenanceReguliereGaz.Size = New System.Drawing.Size(157, 22)
        Me.ComboMaintenanceReguliereGaz.TabIndex = 59
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(69, 106)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(141, 14)
        Me.Label38.TabIndex = 60
        Me.Label38.Text = "Maintenance annuelle : "
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(51, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(159, 14)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "Puissance nominale (MW) : "
        Me.Efficiency2.BackColor = System.Drawing.Color.White
        Me.Efficiency2.Location = New System.Drawing.Point(239, 74)
        Me.Efficiency2.Name = "Efficiency2"
        Me.Efficiency2.Size = New System.Drawing.Size(77, 22)
        Me.Efficiency2.TabIndex = 50
        Me.PuissanceMaxGaz.BackColor = System.Drawing.Color.White
        Me.PuissanceMaxGaz.Location = New System.Drawing.Point(212, 45)
        Me.PuissanceMaxGaz.Name = "PuissanceMaxGaz"
        Me.PuissanceMaxGaz.Size = New System.Drawing.Size(104, 22)
        Me.PuissanceMaxGaz.TabIndex = 48
        Me.TabPage_InfoGéné.BackColor = System.Drawing.Color.White
        Me.TabPage_InfoGéné.Controls.Add(Me.GroupBox62)
        Me.TabPage_InfoGéné.Controls.Add(Me.GroupBox1)
        Me.TabPage_InfoGéné.Controls.Add(Me.WebBrowser1)
        Me.TabPage_InfoGéné.Controls.Add(Me.PictureBox23)
        Me.TabPage_InfoGéné.Controls.Add(Me.GroupBox_DonnéesGéo)
        Me.TabPage_InfoGéné.Controls.Add(Me.GroupBox_InfoGéné)
        Me.TabPage_InfoGéné.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage_InfoGéné.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_InfoGéné.Name = "TabPage_InfoGéné"
        Me.TabPage_InfoGéné.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_InfoGéné.Size = New System.Drawing.Size(1252, 667)
        Me.TabPage_InfoGéné.TabIndex = 0
        Me.TabPage_InfoGéné.Text = "Informations générales"
        Me.GroupBox62.Controls.Add(Me.Button_SelectionnerFichierBesoin)
        Me.GroupBox62.Controls.Add(Me.PictureBox1)
        Me.GroupBox62.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox62.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox62.Location = New System.Drawing.Point(6, 434)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(368, 75)
        Me.GroupBox62.TabIndex = 10
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "Données réseau"
        Me.Button_SelectionnerFichierBesoin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_SelectionnerFichierBesoin.Location = New System.Drawing.Point(36, 22)
        Me.Button_SelectionnerFichierBesoin.Name = "Button_SelectionnerFichierBesoin"
        Me.Button_SelectionnerFichierBesoin.Size = New System.Drawing.Size(122, 50)
        Me.Button_SelectionnerFichierBesoin.TabIndex = 12
        Me.Button_SelectionnerFichierBesoin.Text = "Sélectionner un fichier besoin"
        Me.Button_SelectionnerFichierBesoin.UseVisualStyleBackColor = True
        Me.GroupBox1.Controls.Add(Me.EtudeRealiseePar)
        Me.GroupBox1.Controls.Add(Me.DateTime)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.MaitreOuvrage)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox1.Location = New System.Drawing.Point(6, 152)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 112)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Données Etudes"
        Me.EtudeRealiseePar.BackColor = System.Drawing.Color.White
        Me.EtudeRealiseePar.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtudeRealiseePar.Location = New System.Drawing.Point(124, 49)
        Me.EtudeRealiseePar.Name = "EtudeRealiseePar"
        Me.EtudeRealiseePar.Size = New System.Drawing.Size(200, 23)
        Me.EtudeRealiseePar.TabIndex = 6
        Me.EtudeRealiseePar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateTime.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.Location = New System.Drawing.Point(124, 78)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.Size = New System.Drawing.Size(200, 23)
        Me.DateTime.TabIndex = 9
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(7, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Etude réalisée par :"
        Me.MaitreOuvrage.BackColor = System.Drawing.Color.White
        Me.MaitreOuvrage.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaitreOuvrage.Location = New System.Drawing.Point(124, 21)
        Me.MaitreOuvrage.Name = "MaitreOuvrage"
        Me.MaitreOuvrage.Size = New System.Drawing.Size(200, 23)
        Me.MaitreOuvrage.TabIndex = 5
        Me.MaitreOuvrage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Maitre d'Ouvrage :"
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(7, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Date de l'étude :"
        Me.WebBrowser1.Location = New System.Drawing.Point(380, 5)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(866, 635)
        Me.WebBrowser1.TabIndex = 9
        Me.WebBrowser1.Url = New System.Uri("http://www.research-centre.example", System.UriKind.Absolute)
        Me.PictureBox23.Image = CType(ComponentResourceManager.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(6, 512)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(368, 128)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 8
        Me.PictureBox23.TabStop = False
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.GroupBox_DonneesClimatiques_Fichier)
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.RadioButton_DonneesClimatiques_Fichier)
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.RadioButton_DonneesClimatiques_Biblio)
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.StationMeteo)
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.Help_DonneesGeo_Picto)
        Me.GroupBox_DonnéesGéo.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_DonnéesGéo.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox_DonnéesGéo.Location = New System.Drawing.Point(6, 270)
        Me.GroupBox_DonnéesGéo.Name = "GroupBox_DonnéesGéo"
        Me.GroupBox_DonnéesGéo.Size = New System.Drawing.Size(368, 164)
        Me.GroupBox_DonnéesGéo.TabIndex = 0
        Me.GroupBox_DonnéesGéo.TabStop = False
        Me.GroupBox_DonnéesGéo.Text = "Données climatiques"
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.LabelFichierMeteo_Irrad)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.LabelFichierMeteo_TempExt)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.LabelFichierMeteo_Lat)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label116)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label115)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label114)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label113)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label112)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label6)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Label_NomFichierClimatique)
        Me.GroupBox_DonneesClimatiques_Fichier.Controls.Add(Me.Button_SelectionnerFichierClimatique)
        Me.GroupBox_DonneesClimatiques_Fichier.Location = New System.Drawing.Point(30, 49)
        Me.GroupBox_DonneesClimatiques_Fichier.Name = "GroupBox_DonneesClimatiques_Fichier"
        Me.GroupBox_DonneesClimatiques_Fichier.Size = New System.Drawing.Size(332, 109)
        Me.GroupBox_DonneesClimatiques_Fichier.TabIndex = 12
        Me.GroupBox_DonneesClimatiques_Fichier.TabStop = False
        Me.GroupBox_DonneesClimatiques_Fichier.Text = "Fichier externe"
        Me.GroupBox_DonneesClimatiques_Fichier.Visible = False
        Me.LabelFichierMeteo_Irrad.AutoSize = True
        Me.LabelFichierMeteo_Irrad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelFichierMeteo_Irrad.Location = New System.Drawing.Point(246, 85)
        Me.LabelFichierMeteo_Irrad.Name = "LabelFichierMeteo_Irrad"
        Me.LabelFichierMeteo_Irrad.Size = New System.Drawing.Size(0, 15)
        Me.LabelFichierMeteo_Irrad.TabIndex = 10
        Me.LabelFichierMeteo_TempExt.AutoSize = True
        Me.LabelFichierMeteo_TempExt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelFichierMeteo_TempExt.Location = New System.Drawing.Point(245, 66)
        Me.LabelFichierMeteo_TempExt.Name = "LabelFichierMeteo_TempExt"
        Me.LabelFichierMeteo_TempExt.Size = New System.Drawing.Size(0, 15)
        Me.LabelFichierMeteo_TempExt.TabIndex = 9
        Me.LabelFichierMeteo_Lat.AutoSize = True
        Me.LabelFichierMeteo_Lat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelFichierMeteo_Lat.Location = New System.Drawing.Point(244, 46)
        Me.LabelFichierMeteo_Lat.Name = "LabelFichierMeteo_Lat"
        Me.LabelFichierMeteo_Lat.Size = New System.Drawing.Size(0, 15)
        Me.LabelFichierMeteo_Lat.TabIndex = 8
        Me.Label116.AutoSize = True
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(280, 85)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(51, 15)
        Me.Label116.TabIndex = 7
        Me.Label116.Text = "kWh/m²"
        Me.Label115.AutoSize = True
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(280, 66)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(18, 15)
        Me.Label115.TabIndex = 6
        Me.Label115.Text = "°C"
        Me.Label114.AutoSize = True
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(280, 46)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(11, 15)
        Me.Label114.TabIndex = 5
        Me.Label114.Text = "°"
        Me.Label113.AutoSize = True
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(147, 86)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(99, 15)
        Me.Label113.TabIndex = 4
        Me.Label113.Text = "Irrad Glob Horiz:"
        Me.Label112.AutoSize = True
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(146, 66)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(78, 15)
        Me.Label112.TabIndex = 3
        Me.Label112.Text = "TempExtMoy:"
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(147, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 15)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Latitude:"
        Me.Label_NomFichierClimatique.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_NomFichierClimatique.Location = New System.Drawing.Point(7, 15)
        Me.Label_NomFichierClimatique.Name = "Label_NomFichierClimatique"
        Me.Label_NomFichierClimatique.Size = New System.Drawing.Size(320, 30)
        Me.Label_NomFichierClimatique.TabIndex = 1
        Me.Button_SelectionnerFichierClimatique.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_SelectionnerFichierClimatique.Location = New System.Drawing.Point(6, 48)
        Me.Button_SelectionnerFichierClimatique.Name = "Button_SelectionnerFichierClimatique"
        Me.Button_SelectionnerFichierClimatique.Size = New System.Drawing.Size(97, 50)
        Me.Button_SelectionnerFichierClimatique.TabIndex = 0
        Me.Button_SelectionnerFichierClimatique.Text = "Sélectionner un fichier"
        Me.Button_SelectionnerFichierClimatique.UseVisualStyleBackColor = True
        Me.RadioButton_DonneesClimatiques_Fichier.AutoSize = True
        Me.RadioButton_DonneesClimatiques_Fichier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton_DonneesClimatiques_Fichier.Location = New System.Drawing.Point(10, 88)
        Me.RadioButton_DonneesClimatiques_Fichier.Name = "RadioButton_DonneesClimatiques_Fichier"
        Me.RadioButton_DonneesClimatiques_Fichier.Size = New System.Drawing.Size(112, 19)
        Me.RadioButton_DonneesClimatiques_Fichier.TabIndex = 11
        Me.RadioButton_DonneesClimatiques_Fichier.Text = "Fichier Externe :"
        Me.RadioButton_DonneesClimatiques_Fichier.UseVisualStyleBackColor = True
        Me.RadioButton_DonneesClimatiques_Biblio.AutoSize = True
        Me.RadioButton_DonneesClimatiques_Biblio.Checked = True
        Me.RadioButton_DonneesClimatiques_Biblio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton_DonneesClimatiques_Biblio.Location = New System.Drawing.Point(9, 24)
        Me.RadioButton_DonneesClimatiques_Biblio.Name = "RadioButton_DonneesClimatiques_Biblio"
        Me.RadioButton_DonneesClimatiques_Biblio.Size = New System.Drawing.Size(101, 19)
        Me.RadioButton_DonneesClimatiques_Biblio.TabIndex = 10
        Me.RadioButton_DonneesClimatiques_Biblio.TabStop = True
        Me.RadioButton_DonneesClimatiques_Biblio.Text = "Bibliothèque :"
        Me.RadioButton_DonneesClimatiques_Biblio.UseVisualStyleBackColor = True
        Me.GroupBox_InfoGéné.Controls.Add(Me.NomProjet)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Adresse2)
        Me.GroupBox_InfoGéné.Controls.Add(Me.RechercheWeb_picto)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label3)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Adresse1)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Ville)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label8)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label1)
        Me.GroupBox_InfoGéné.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_InfoGéné.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox_InfoGéné.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_InfoGéné.Name = "GroupBox_InfoGéné"
        Me.GroupBox_InfoGéné.Size = New System.Drawing.Size(368, 139)
        Me.GroupBox_InfoGéné.TabIndex = 0
        Me.GroupBox_InfoGéné.TabStop = False
        Me.GroupBox_InfoGéné.Text = "Informations générales sur le projet"
        Me.NomProjet.BackColor = System.Drawing.Color.White
        Me.NomProjet.Location = New System.Drawing.Point(124, 21)
        Me.NomProjet.Name = "NomProjet"
        Me.NomProjet.Size = New System.Drawing.Size(200, 23)
        Me.NomProjet.TabIndex = 1
        Me.Adresse2.BackColor = System.Drawing.Color.White
        Me.Adresse2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse2.Location = New System.Drawing.Point(124, 78)
        Me.Adresse2.Name = "Adresse2"
        Me.Adresse2.Size = New System.Drawing.Size(200, 23)
        Me.Adresse2.TabIndex = 3
        Me.Adresse2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 15)
    End Sub

End Class
