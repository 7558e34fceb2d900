Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Threading.Thread

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by Windows Form Designer
    'It can be modified using Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'GroupBox_AppointPAC
        '
        Me.GroupBox_AppointPAC.Size = New System.Drawing.Size(383, 81)
        Me.GroupBox_AppointPAC.TabIndex = 27
        Me.GroupBox_AppointPAC.TabStop = False
        Me.GroupBox_AppointPAC.Text = "PAC"
        '
        'TextBox_HPAC_Haut
        '
        Me.TextBox_HPAC_Haut.BackColor = System.Drawing.Color.LightGray
        Me.TextBox_HPAC_Haut.Enabled = False
        Me.TextBox_HPAC_Haut.Location = New System.Drawing.Point(316, 20)
        Me.TextBox_HPAC_Haut.Name = "TextBox_HPAC_Haut"
        Me.TextBox_HPAC_Haut.Size = New System.Drawing.Size(58, 22)
        Me.TextBox_HPAC_Haut.TabIndex = 26
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(3, 23)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(240, 14)
        Me.Label110.TabIndex = 25
        Me.Label110.Text = "Hauteur relative H_PAC_Haut (entre 0 et 1) :"
        '
        'TextBox_HPAC_Bas
        '
        Me.TextBox_HPAC_Bas.BackColor = System.Drawing.Color.LightGray
        Me.TextBox_HPAC_Bas.Enabled = False
        Me.TextBox_HPAC_Bas.Location = New System.Drawing.Point(315, 53)
        Me.TextBox_HPAC_Bas.Name = "TextBox_HPAC_Bas"
        Me.TextBox_HPAC_Bas.Size = New System.Drawing.Size(58, 22)
        Me.TextBox_HPAC_Bas.TabIndex = 24
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(3, 55)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(234, 14)
        Me.Label109.TabIndex = 23
        Me.Label109.Text = "Hauteur relative H_PAC_Bas (entre 0 et 1) :"
        '
        'GroupBox_AppointElec
        '
        Me.GroupBox_AppointElec.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox_AppointElec.Controls.Add(Me.TextBox_HRElec)
        Me.GroupBox_AppointElec.Controls.Add(Me.Label106)
        Me.GroupBox_AppointElec.Controls.Add(Me.TextBox_PRElec)
        Me.GroupBox_AppointElec.Controls.Add(Me.Label107)
        Me.GroupBox_AppointElec.Location = New System.Drawing.Point(6, 224)
        Me.GroupBox_AppointElec.Name = "GroupBox_AppointElec"
        Me.GroupBox_AppointElec.Size = New System.Drawing.Size(383, 81)
        Me.GroupBox_AppointElec.TabIndex = 26
        Me.GroupBox_AppointElec.TabStop = False
        Me.GroupBox_AppointElec.Text = "Résistance Electrique Appoint"
        '
        'TextBox_HRElec
        '
        Me.TextBox_HRElec.BackColor = System.Drawing.Color.LightGray
        Me.TextBox_HRElec.Enabled = False
        Me.TextBox_HRElec.Location = New System.Drawing.Point(316, 52)
        Me.TextBox_HRElec.Name = "TextBox_HRElec"
        Me.TextBox_HRElec.Size = New System.Drawing.Size(58, 22)
        Me.TextBox_HRElec.TabIndex = 24
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(3, 55)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(211, 14)
        Me.Label106.TabIndex = 23
        Me.Label106.Text = "Hauteur relative H_App (entre 0 et 1) :"
        '
        'TextBox_PRElec
        '
        Me.TextBox_PRElec.BackColor = System.Drawing.Color.LightGray
        Me.TextBox_PRElec.Enabled = False
        Me.TextBox_PRElec.Location = New System.Drawing.Point(116, 22)
        Me.TextBox_PRElec.Name = "TextBox_PRElec"
        Me.TextBox_PRElec.Size = New System.Drawing.Size(58, 22)
        Me.TextBox_PRElec.TabIndex = 19
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(6, 24)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(84, 14)
        Me.Label107.TabIndex = 4
        Me.Label107.Text = "Puissance (W)"
        '
        'Radio_AppointPAC
        '
        Me.Radio_AppointPAC.AutoSize = True
        Me.Radio_AppointPAC.Enabled = False
        Me.Radio_AppointPAC.Location = New System.Drawing.Point(335, 21)
        Me.Radio_AppointPAC.Name = "Radio_AppointPAC"
        Me.Radio_AppointPAC.Size = New System.Drawing.Size(43, 18)
        Me.Radio_AppointPAC.TabIndex = 2
        Me.Radio_AppointPAC.Text = "PAC"
        Me.Radio_AppointPAC.UseVisualStyleBackColor = True
        '
        'GroupBox_AppointHydrau
        '
        Me.GroupBox_AppointHydrau.Controls.Add(Me.TextEchApp_HEchApp)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.Label108)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.TextEchApp_HApp)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.Label103)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.RadioEchApp_Surf)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.RadioEchApp_UA)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.TextEchApp_Surf)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.TextEchApp_UA)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.Label104)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.Label105)
        Me.GroupBox_AppointHydrau.Location = New System.Drawing.Point(6, 77)
        Me.GroupBox_AppointHydrau.Name = "GroupBox_AppointHydrau"
        Me.GroupBox_AppointHydrau.Size = New System.Drawing.Size(383, 141)
        Me.GroupBox_AppointHydrau.TabIndex = 25
        Me.GroupBox_AppointHydrau.TabStop = False
        Me.GroupBox_AppointHydrau.Text = "Echangeur Hydraulique Appoint"
        '
        'TextEchApp_HEchApp
        '
        Me.TextEchApp_HEchApp.Location = New System.Drawing.Point(316, 112)
        Me.TextEchApp_HEchApp.Name = "TextEchApp_HEchApp"
        Me.TextEchApp_HEchApp.Size = New System.Drawing.Size(58, 22)
        Me.TextEchApp_HEchApp.TabIndex = 26
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(3, 115)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(235, 14)
        Me.Label108.TabIndex = 25
        Me.Label108.Text = "Hauteur relative H_Ech_App (entre 0 et 1) :"
        '
        'TextEchApp_HApp
        '
        Me.TextEchApp_HApp.Location = New System.Drawing.Point(316, 79)
        Me.TextEchApp_HApp.Name = "TextEchApp_HApp"
        Me.TextEchApp_HApp.Size = New System.Drawing.Size(58, 22)
        Me.TextEchApp_HApp.TabIndex = 24
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(3, 82)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(211, 14)
        Me.Label103.TabIndex = 23
        Me.Label103.Text = "Hauteur relative H_App (entre 0 et 1) :"
        '
        'RadioEchApp_Surf
        '
        Me.RadioEchApp_Surf.AutoSize = True
        Me.RadioEchApp_Surf.Location = New System.Drawing.Point(6, 49)
        Me.RadioEchApp_Surf.Name = "RadioEchApp_Surf"
        Me.RadioEchApp_Surf.Size = New System.Drawing.Size(124, 18)
        Me.RadioEchApp_Surf.TabIndex = 22
        Me.RadioEchApp_Surf.Text = "Surface d'échange"
        Me.RadioEchApp_Surf.UseVisualStyleBackColor = True
        '
        'RadioEchApp_UA
        '
        Me.RadioEchApp_UA.AutoSize = True
        Me.RadioEchApp_UA.Checked = True
        Me.RadioEchApp_UA.Location = New System.Drawing.Point(6, 21)
        Me.RadioEchApp_UA.Name = "RadioEchApp_UA"
        Me.RadioEchApp_UA.Size = New System.Drawing.Size(159, 18)
        Me.RadioEchApp_UA.TabIndex = 21
        Me.RadioEchApp_UA.TabStop = True
        Me.RadioEchApp_UA.Text = "Coefficient d'échange UA"
        Me.RadioEchApp_UA.UseVisualStyleBackColor = True
        '
        'TextEchApp_Surf
        '
        Me.TextEchApp_Surf.BackColor = System.Drawing.Color.LightGray
        Me.TextEchApp_Surf.Enabled = False
        Me.TextEchApp_Surf.Location = New System.Drawing.Point(316, 49)
        Me.TextEchApp_Surf.Name = "TextEchApp_Surf"
        Me.TextEchApp_Surf.Size = New System.Drawing.Size(58, 22)
        Me.TextEchApp_Surf.TabIndex = 20
        '
        'TextEchApp_UA
        '
        Me.TextEchApp_UA.Location = New System.Drawing.Point(316, 21)
        Me.TextEchApp_UA.Name = "TextEchApp_UA"
        Me.TextEchApp_UA.Size = New System.Drawing.Size(58, 22)
        Me.TextEchApp_UA.TabIndex = 19
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(206, 23)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(55, 14)
        Me.Label104.TabIndex = 4
        Me.Label104.Text = "UA (W/K)"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(206, 51)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(59, 14)
        Me.Label105.TabIndex = 5
        Me.Label105.Text = "Surf (m²) :"
        '
        'Radio_AppointElec
        '
        Me.Radio_AppointElec.AutoSize = True
        Me.Radio_AppointElec.Location = New System.Drawing.Point(175, 21)
        Me.Radio_AppointElec.Name = "Radio_AppointElec"
        Me.Radio_AppointElec.Size = New System.Drawing.Size(143, 18)
        Me.Radio_AppointElec.TabIndex = 1
        Me.Radio_AppointElec.Text = "Résistance Electrique"
        Me.Radio_AppointElec.UseVisualStyleBackColor = True
        '
        'Radio_AppointHydrau
        '
        Me.Radio_AppointHydrau.AutoSize = True
        Me.Radio_AppointHydrau.Checked = True
        Me.Radio_AppointHydrau.Location = New System.Drawing.Point(6, 21)
        Me.Radio_AppointHydrau.Name = "Radio_AppointHydrau"
        Me.Radio_AppointHydrau.Size = New System.Drawing.Size(151, 18)
        Me.Radio_AppointHydrau.TabIndex = 0
        Me.Radio_AppointHydrau.TabStop = True
        Me.Radio_AppointHydrau.Text = "Echangeur Hydraulique"
        Me.Radio_AppointHydrau.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextHauteur)
        Me.GroupBox19.Controls.Add(Me.Label99)
        Me.GroupBox19.Controls.Add(Me.Label95)
        Me.GroupBox19.Controls.Add(Me.Label93)
        Me.GroupBox19.Controls.Add(Me.TextVolume)
        Me.GroupBox19.Controls.Add(Me.TextDiametre)
        Me.GroupBox19.Location = New System.Drawing.Point(399, 16)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(398, 118)
        Me.GroupBox19.TabIndex = 15
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Géométrie"
        '
        'TextHauteur
        '
        Me.TextHauteur.Location = New System.Drawing.Point(251, 75)
        Me.TextHauteur.Name = "TextHauteur"
        Me.TextHauteur.Size = New System.Drawing.Size(58, 22)
        Me.TextHauteur.TabIndex = 15
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 78)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(213, 14)
        Me.Label99.TabIndex = 14
        Me.Label99.Text = "Hauteur du ballon hors isolation (m) :"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(6, 22)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(111, 14)
        Me.Label95.TabIndex = 2
        Me.Label95.Text = "Volume Total (m3) :"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 50)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(220, 14)
        Me.Label93.TabIndex = 3
        Me.Label93.Text = "Diamètre du ballon hors isolation (m) :"
        '
        'TextVolume
        '
        Me.TextVolume.Location = New System.Drawing.Point(251, 19)
        Me.TextVolume.Name = "TextVolume"
        Me.TextVolume.Size = New System.Drawing.Size(58, 22)
        Me.TextVolume.TabIndex = 12
        '
        'TextDiametre
        '
        Me.TextDiametre.Location = New System.Drawing.Point(251, 47)
        Me.TextDiametre.Name = "TextDiametre"
        Me.TextDiametre.Size = New System.Drawing.Size(58, 22)
        Me.TextDiametre.TabIndex = 13
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextFabricantBallon)
        Me.GroupBox14.Controls.Add(Me.Label98)
        Me.GroupBox14.Controls.Add(Me.Label97)
        Me.GroupBox14.Controls.Add(Me.TextModeleBallon)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 16)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(383, 79)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Généralités"
        '
        'TextFabricantBallon
        '
        Me.TextFabricantBallon.Location = New System.Drawing.Point(184, 22)
        Me.TextFabricantBallon.Name = "TextFabricantBallon"
        Me.TextFabricantBallon.Size = New System.Drawing.Size(190, 22)
        Me.TextFabricantBallon.TabIndex = 10
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(10, 25)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(64, 14)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "Fabricant :"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(10, 52)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(55, 14)
        Me.Label97.TabIndex = 1
        Me.Label97.Text = "Modèle :"
        '
        'TextModeleBallon
        '
        Me.TextModeleBallon.Location = New System.Drawing.Point(184, 49)
        Me.TextModeleBallon.Name = "TextModeleBallon"
        Me.TextModeleBallon.Size = New System.Drawing.Size(190, 22)
        Me.TextModeleBallon.TabIndex = 11
        '
        'EnregistreBallon
        '
        Me.EnregistreBallon.BackColor = System.Drawing.Color.Gainsboro
        Me.EnregistreBallon.Location = New System.Drawing.Point(36, 419)
        Me.EnregistreBallon.Name = "EnregistreBallon"
        Me.EnregistreBallon.Size = New System.Drawing.Size(260, 43)
        Me.EnregistreBallon.TabIndex = 6
        Me.EnregistreBallon.Text = "Enregistre les modifications du ballon"
        Me.EnregistreBallon.UseVisualStyleBackColor = False
        '
        'EnregistreNouveauBallon
        '
        Me.EnregistreNouveauBallon.BackColor = System.Drawing.Color.Gainsboro
        Me.EnregistreNouveauBallon.Location = New System.Drawing.Point(36, 490)
        Me.EnregistreNouveauBallon.Name = "EnregistreNouveauBallon"
        Me.EnregistreNouveauBallon.Size = New System.Drawing.Size(260, 43)
        Me.EnregistreNouveauBallon.TabIndex = 7
        Me.EnregistreNouveauBallon.Text = "Enregistre les modifications du ballon en tant que nouveau ballon"
        Me.EnregistreNouveauBallon.UseVisualStyleBackColor = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextEchSol_HR)
        Me.GroupBox16.Controls.Add(Me.Label102)
        Me.GroupBox16.Controls.Add(Me.RadioEchSol_Surf)
        Me.GroupBox16.Controls.Add(Me.RadioEchSol_UA)
        Me.GroupBox16.Controls.Add(Me.TextEchSol_Surf)
        Me.GroupBox16.Controls.Add(Me.TextEchSol_UA)
        Me.GroupBox16.Controls.Add(Me.Label83)
        Me.GroupBox16.Controls.Add(Me.Label85)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 263)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(383, 111)
        Me.GroupBox16.TabIndex = 9
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Echangeur solaire"
        '
        'TextEchSol_HR
        '
        Me.TextEchSol_HR.Location = New System.Drawing.Point(316, 79)
        Me.TextEchSol_HR.Name = "TextEchSol_HR"
        Me.TextEchSol_HR.Size = New System.Drawing.Size(58, 22)
        Me.TextEchSol_HR.TabIndex = 24
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(3, 82)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(231, 14)
        Me.Label102.TabIndex = 23
        Me.Label102.Text = "Hauteur relative H_Ech_Sol (entre 0 et 1) :"
        '
        'RadioEchSol_Surf
        '
        Me.RadioEchSol_Surf.AutoSize = True
        Me.RadioEchSol_Surf.Location = New System.Drawing.Point(6, 49)
        Me.RadioEchSol_Surf.Name = "RadioEchSol_Surf"
        Me.RadioEchSol_Surf.Size = New System.Drawing.Size(124, 18)
        Me.RadioEchSol_Surf.TabIndex = 22
        Me.RadioEchSol_Surf.Text = "Surface d'échange"
        Me.RadioEchSol_Surf.UseVisualStyleBackColor = True
        '
        'RadioEchSol_UA
        '
        Me.RadioEchSol_UA.AutoSize = True
        Me.RadioEchSol_UA.Checked = True
        Me.RadioEchSol_UA.Location = New System.Drawing.Point(6, 21)
        Me.RadioEchSol_UA.Name = "RadioEchSol_UA"
        Me.RadioEchSol_UA.Size = New System.Drawing.Size(159, 18)
        Me.RadioEchSol_UA.TabIndex = 21
        Me.RadioEchSol_UA.TabStop = True
        Me.RadioEchSol_UA.Text = "Coefficient d'échange UA"
        Me.RadioEchSol_UA.UseVisualStyleBackColor = True
        '
        'TextEchSol_Surf
        '
        Me.TextEchSol_Surf.BackColor = System.Drawing.Color.LightGray
        Me.TextEchSol_Surf.Enabled = False
        Me.TextEchSol_Surf.Location = New System.Drawing.Point(316, 49)
        Me.TextEchSol_Surf.Name = "TextEchSol_Surf"
        Me.TextEchSol_Surf.Size = New System.Drawing.Size(58, 22)
        Me.TextEchSol_Surf.TabIndex = 20
        '
        'TextEchSol_UA
        '
        Me.TextEchSol_UA.Location = New System.Drawing.Point(316, 21)
        Me.TextEchSol_UA.Name = "TextEchSol_UA"
        Me.TextEchSol_UA.Size = New System.Drawing.Size(58, 22)
        Me.TextEchSol_UA.TabIndex = 19
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(206, 23)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(55, 14)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "UA (W/K)"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(206, 51)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(59, 14)
        Me.Label85.TabIndex = 5
        Me.Label85.Text = "Surf (m²) :"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RadioPertes_Theo)
        Me.GroupBox17.Controls.Add(Me.RadioPertes_CR)
        Me.GroupBox17.Controls.Add(Me.RadioPertes_CE)
        Me.GroupBox17.Controls.Add(Me.RadioPertes_UA)
        Me.GroupBox17.Controls.Add(Me.TextPertes_EpIso)
        Me.GroupBox17.Controls.Add(Me.TextPertes_LambdaIso)
        Me.GroupBox17.Controls.Add(Me.TextPertes_CR)
        Me.GroupBox17.Controls.Add(Me.TextPertes_CE)
        Me.GroupBox17.Controls.Add(Me.TextPertes_UA)
        Me.GroupBox17.Controls.Add(Me.Label86)
        Me.GroupBox17.Controls.Add(Me.Label87)
        Me.GroupBox17.Controls.Add(Me.Label88)
        Me.GroupBox17.Controls.Add(Me.Label89)
        Me.GroupBox17.Controls.Add(Me.Label90)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 101)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(383, 156)
        Me.GroupBox17.TabIndex = 7
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Pertes Thermiques du Ballon"
        '
        'RadioPertes_Theo
        '
        Me.RadioPertes_Theo.AutoSize = True
        Me.RadioPertes_Theo.Location = New System.Drawing.Point(6, 119)
        Me.RadioPertes_Theo.Name = "RadioPertes_Theo"
        Me.RadioPertes_Theo.Size = New System.Drawing.Size(115, 18)
        Me.RadioPertes_Theo.TabIndex = 22
        Me.RadioPertes_Theo.Text = "Calcul théorique"
        Me.RadioPertes_Theo.UseVisualStyleBackColor = True
        '
        'RadioPertes_CR
        '
        Me.RadioPertes_CR.AutoSize = True
        Me.RadioPertes_CR.Location = New System.Drawing.Point(6, 75)
        Me.RadioPertes_CR.Name = "RadioPertes_CR"
        Me.RadioPertes_CR.Size = New System.Drawing.Size(191, 18)
        Me.RadioPertes_CR.TabIndex = 21
        Me.RadioPertes_CR.Text = "Constante de Refroidissement"
        Me.RadioPertes_CR.UseVisualStyleBackColor = True
        '
        'RadioPertes_CE
        '
        Me.RadioPertes_CE.AutoSize = True
        Me.RadioPertes_CE.Location = New System.Drawing.Point(6, 48)
        Me.RadioPertes_CE.Name = "RadioPertes_CE"
        Me.RadioPertes_CE.Size = New System.Drawing.Size(168, 18)
        Me.RadioPertes_CE.TabIndex = 20
        Me.RadioPertes_CE.Text = "Consommation d'Entretien"
        Me.RadioPertes_CE.UseVisualStyleBackColor = True
        '
        'RadioPertes_UA
        '
        Me.RadioPertes_UA.AutoSize = True
        Me.RadioPertes_UA.Checked = True
        Me.RadioPertes_UA.Location = New System.Drawing.Point(6, 21)
        Me.RadioPertes_UA.Name = "RadioPertes_UA"
        Me.RadioPertes_UA.Size = New System.Drawing.Size(100, 18)
        Me.RadioPertes_UA.TabIndex = 19
        Me.RadioPertes_UA.TabStop = True
        Me.RadioPertes_UA.Text = "Coefficient UA"
        Me.RadioPertes_UA.UseVisualStyleBackColor = True
        '
        'TextPertes_EpIso
        '
        Me.TextPertes_EpIso.BackColor = System.Drawing.Color.LightGray
        Me.TextPertes_EpIso.Enabled = False
        Me.TextPertes_EpIso.Location = New System.Drawing.Point(316, 130)
        Me.TextPertes_EpIso.Name = "TextPertes_EpIso"
        Me.TextPertes_EpIso.Size = New System.Drawing.Size(58, 22)
        Me.TextPertes_EpIso.TabIndex = 18
        '
        'TextPertes_LambdaIso
        '
        Me.TextPertes_LambdaIso.BackColor = System.Drawing.Color.LightGray
        Me.TextPertes_LambdaIso.Enabled = False
        Me.TextPertes_LambdaIso.Location = New System.Drawing.Point(316, 102)
        Me.TextPertes_LambdaIso.Name = "TextPertes_LambdaIso"
        Me.TextPertes_LambdaIso.Size = New System.Drawing.Size(58, 22)
        Me.TextPertes_LambdaIso.TabIndex = 17
        '
        'TextPertes_CR
        '
        Me.TextPertes_CR.BackColor = System.Drawing.Color.LightGray
        Me.TextPertes_CR.Enabled = False
        Me.TextPertes_CR.Location = New System.Drawing.Point(316, 74)
        Me.TextPertes_CR.Name = "TextPertes_CR"
        Me.TextPertes_CR.Size = New System.Drawing.Size(58, 22)
        Me.TextPertes_CR.TabIndex = 16
        '
        'TextPertes_CE
        '
        Me.TextPertes_CE.BackColor = System.Drawing.Color.LightGray
        Me.TextPertes_CE.Enabled = False
        Me.TextPertes_CE.Location = New System.Drawing.Point(316, 47)
        Me.TextPertes_CE.Name = "TextPertes_CE"
        Me.TextPertes_CE.Size = New System.Drawing.Size(58, 22)
        Me.TextPertes_CE.TabIndex = 15
        '
        'TextPertes_UA
        '
        Me.TextPertes_UA.Location = New System.Drawing.Point(316, 20)
        Me.TextPertes_UA.Name = "TextPertes_UA"
        Me.TextPertes_UA.Size = New System.Drawing.Size(58, 22)
        Me.TextPertes_UA.TabIndex = 14
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(148, 133)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(130, 14)
        Me.Label86.TabIndex = 8
        Me.Label86.Text = "Epaisseur Isolant (m) :"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(148, 105)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(167, 14)
        Me.Label87.TabIndex = 7
        Me.Label87.Text = "Conductivité isolant (W/m.K) :"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(206, 23)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(61, 14)
        Me.Label88.TabIndex = 4
        Me.Label88.Text = "UA (W/K) :"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(206, 77)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(97, 14)
        Me.Label89.TabIndex = 6
        Me.Label89.Text = "CR (Wh/l.K.jour) :"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(206, 50)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(84, 14)
        Me.Label90.TabIndex = 5
        Me.Label90.Text = "CE (kWh/24h) :"
        '
        'ComboBallon
        '
        Me.ComboBallon.FormattingEnabled = True
        Me.ComboBallon.Location = New System.Drawing.Point(15, 15)
        Me.ComboBallon.Name = "ComboBallon"
        Me.ComboBallon.Size = New System.Drawing.Size(321, 22)
        Me.ComboBallon.TabIndex = 8
        '
        'TabPage_réseau
        '
        Me.TabPage_réseau.Controls.Add(Me.TabControl1)
        Me.TabPage_réseau.Location = New System.Drawing.Point(0, 0)
        Me.TabPage_réseau.Name = "TabPage_réseau"
        Me.TabPage_réseau.Size = New System.Drawing.Size(200, 100)
        Me.TabPage_réseau.TabIndex = 0
        Me.TabPage_réseau.Text = "Réseau de chaleur"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Données)
        Me.TabControl1.Controls.Add(Me.Résultats)
        Me.TabControl1.Location = New System.Drawing.Point(4, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1248, 661)
        Me.TabControl1.TabIndex = 45
        '
        'Données
        '
        Me.Données.Controls.Add(Me.Label184)
        Me.Données.Controls.Add(Me.ProgressBar2)
        Me.Données.Controls.Add(Me.GroupBox36)
        Me.Données.Controls.Add(Me.GroupBox35)
        Me.Données.Controls.Add(Me.GroupBox33)
        Me.Données.Controls.Add(Me.Button2)
        Me.Données.Controls.Add(Me.GroupBox34)
        Me.Données.Location = New System.Drawing.Point(4, 23)
        Me.Données.Name = "Données"
        Me.Données.Padding = New System.Windows.Forms.Padding(3)
        Me.Données.Size = New System.Drawing.Size(1240, 634)
        Me.Données.TabIndex = 1
        Me.Données.Text = "Données"
        Me.Données.UseVisualStyleBackColor = True
        '
        'Label184
        '
        Me.Label184.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label184.Location = New System.Drawing.Point(391, 48)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(189, 14)
        Me.Label184.TabIndex = 70
        Me.Label184.Text = "Calcul en cours"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Cursor = System.Windows.Forms.Cursors.No
        Me.ProgressBar2.Location = New System.Drawing.Point(394, 70)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(186, 13)
        Me.ProgressBar2.TabIndex = 46
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Button3)
        Me.GroupBox36.Controls.Add(Me.GroupBox45)
        Me.GroupBox36.Controls.Add(Me.Label149)
        Me.GroupBox36.Controls.Add(Me.Label148)
        Me.GroupBox36.Controls.Add(Me.Label147)
        Me.GroupBox36.Controls.Add(Me.Label146)
        Me.GroupBox36.Controls.Add(Me.Label145)
        Me.GroupBox36.Controls.Add(Me.Label144)
        Me.GroupBox36.Controls.Add(Me.Total3)
        Me.GroupBox36.Controls.Add(Me.Total4)
        Me.GroupBox36.Controls.Add(Me.Total5)
        Me.GroupBox36.Controls.Add(Me.Total6)
        Me.GroupBox36.Controls.Add(Me.Total7)
        Me.GroupBox36.Controls.Add(Me.Total8)
        Me.GroupBox36.Controls.Add(Me.Total9)
        Me.GroupBox36.Controls.Add(Me.Total10)
        Me.GroupBox36.Controls.Add(Me.Total11)
        Me.GroupBox36.Controls.Add(Me.Total12)
        Me.GroupBox36.Controls.Add(Me.Total1)
        Me.GroupBox36.Controls.Add(Me.TotalTotal)
        Me.GroupBox36.Controls.Add(Me.Total2)
        Me.GroupBox36.Controls.Add(Me.Pertes3)
        Me.GroupBox36.Controls.Add(Me.Pertes4)
        Me.GroupBox36.Controls.Add(Me.Pertes5)
        Me.GroupBox36.Controls.Add(Me.Pertes6)
        Me.GroupBox36.Controls.Add(Me.Pertes7)
        Me.GroupBox36.Controls.Add(Me.Pertes8)
        Me.GroupBox36.Controls.Add(Me.Pertes9)
        Me.GroupBox36.Controls.Add(Me.Pertes10)
        Me.GroupBox36.Controls.Add(Me.Pertes11)
        Me.GroupBox36.Controls.Add(Me.Pertes12)
        Me.GroupBox36.Controls.Add(Me.Pertes1)
        Me.GroupBox36.Controls.Add(Me.PertesTotal)
        Me.GroupBox36.Controls.Add(Me.Pertes2)
        Me.GroupBox36.Controls.Add(Me.UsageFixe3)
        Me.GroupBox36.Controls.Add(Me.UsageFixe4)
        Me.GroupBox36.Controls.Add(Me.UsageFixe5)
        Me.GroupBox36.Controls.Add(Me.UsageFixe6)
        Me.GroupBox36.Controls.Add(Me.UsageFixe7)
        Me.GroupBox36.Controls.Add(Me.UsageFixe8)
        Me.GroupBox36.Controls.Add(Me.UsageFixe9)
        Me.GroupBox36.Controls.Add(Me.UsageFixe10)
        Me.GroupBox36.Controls.Add(Me.UsageFixe11)
        Me.GroupBox36.Controls.Add(Me.UsageFixe12)
        Me.GroupBox36.Controls.Add(Me.UsageFixe1)
        Me.GroupBox36.Controls.Add(Me.UsageFixeTotal)
        Me.GroupBox36.Controls.Add(Me.UsageFixe2)
        Me.GroupBox36.Controls.Add(Me.ECS3)
        Me.GroupBox36.Controls.Add(Me.ECS4)
        Me.GroupBox36.Controls.Add(Me.ECS5)
        Me.GroupBox36.Controls.Add(Me.ECS6)
        Me.GroupBox36.Controls.Add(Me.ECS7)
        Me.GroupBox36.Controls.Add(Me.ECS8)
        Me.GroupBox36.Controls.Add(Me.ECS9)
        Me.GroupBox36.Controls.Add(Me.ECS10)
        Me.GroupBox36.Controls.Add(Me.ECS11)
        Me.GroupBox36.Controls.Add(Me.ECS12)
        Me.GroupBox36.Controls.Add(Me.ECS1)
        Me.GroupBox36.Controls.Add(Me.ECSTotal)
        Me.GroupBox36.Controls.Add(Me.ECS2)
        Me.GroupBox36.Controls.Add(Me.Chauffage3)
        Me.GroupBox36.Controls.Add(Me.Chauffage4)
        Me.GroupBox36.Controls.Add(Me.Chauffage5)
        Me.GroupBox36.Controls.Add(Me.Chauffage6)
        Me.GroupBox36.Controls.Add(Me.Chauffage7)
        Me.GroupBox36.Controls.Add(Me.Chauffage8)
        Me.GroupBox36.Controls.Add(Me.Chauffage9)
        Me.GroupBox36.Controls.Add(Me.Chauffage10)
        Me.GroupBox36.Controls.Add(Me.Chauffage11)
        Me.GroupBox36.Controls.Add(Me.Chauffage12)
        Me.GroupBox36.Controls.Add(Me.Chauffage1)
        Me.GroupBox36.Controls.Add(Me.ChauffageTotal)
        Me.GroupBox36.Controls.Add(Me.Chauffage2)
        Me.GroupBox36.Controls.Add(Me.Global3)
        Me.GroupBox36.Controls.Add(Me.Global4)
        Me.GroupBox36.Controls.Add(Me.Global5)
        Me.GroupBox36.Controls.Add(Me.Global6)
        Me.GroupBox36.Controls.Add(Me.Global7)
        Me.GroupBox36.Controls.Add(Me.Global8)
        Me.GroupBox36.Controls.Add(Me.Global9)
        Me.GroupBox36.Controls.Add(Me.Global10)
        Me.GroupBox36.Controls.Add(Me.Global11)
        Me.GroupBox36.Controls.Add(Me.Global12)
        Me.GroupBox36.Controls.Add(Me.Global1)
        Me.GroupBox36.Controls.Add(Me.GlobalTotal)
        Me.GroupBox36.Controls.Add(Me.Global2)
        Me.GroupBox36.Controls.Add(Me.Label120)
        Me.GroupBox36.Controls.Add(Me.Label121)
        Me.GroupBox36.Controls.Add(Me.Label122)
        Me.GroupBox36.Controls.Add(Me.Label123)
        Me.GroupBox36.Controls.Add(Me.Label124)
        Me.GroupBox36.Controls.Add(Me.Label136)
        Me.GroupBox36.Controls.Add(Me.Label137)
        Me.GroupBox36.Controls.Add(Me.Label138)
        Me.GroupBox36.Controls.Add(Me.Label139)
        Me.GroupBox36.Controls.Add(Me.Label140)
        Me.GroupBox36.Controls.Add(Me.Label141)
        Me.GroupBox36.Controls.Add(Me.Label142)
        Me.GroupBox36.Controls.Add(Me.Label143)
        Me.GroupBox36.Controls.Add(Me.ReseauChoixEnergieProduite)
        Me.GroupBox36.Location = New System.Drawing.Point(637, 6)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(597, 622)
        Me.GroupBox36.TabIndex = 45
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Energie produite mensuelle (MWh)"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(497, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 23)
        Me.Button3.TabIndex = 46
        Me.Button3.Text = "Totaux"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox45.Controls.Add(Me.GroupBox49)
        Me.GroupBox45.Controls.Add(Me.GlobalTECS)
        Me.GroupBox45.Controls.Add(Me.GlobalPertes)
        Me.GroupBox45.Controls.Add(Me.Label151)
        Me.GroupBox45.Controls.Add(Me.Label150)
        Me.GroupBox45.Location = New System.Drawing.Point(6, 429)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(585, 187)
        Me.GroupBox45.TabIndex = 148
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Global"
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.Label160)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe9)
        Me.GroupBox49.Controls.Add(Me.Label161)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe10)
        Me.GroupBox49.Controls.Add(Me.Label162)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe11)
        Me.GroupBox49.Controls.Add(Me.Label163)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe12)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe5)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe6)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe7)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe8)
        Me.GroupBox49.Controls.Add(Me.Label158)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe1)
        Me.GroupBox49.Controls.Add(Me.Label159)
        Me.GroupBox49.Controls.Add(Me.Label152)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe2)
        Me.GroupBox49.Controls.Add(Me.Label154)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe3)
        Me.GroupBox49.Controls.Add(Me.Label153)
        Me.GroupBox49.Controls.Add(Me.GlobalUsageFixe4)
        Me.GroupBox49.Controls.Add(Me.Label157)
        Me.GroupBox49.Controls.Add(Me.Label156)
        Me.GroupBox49.Controls.Add(Me.Label155)
        Me.GroupBox49.Location = New System.Drawing.Point(6, 48)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(573, 138)
        Me.GroupBox49.TabIndex = 64
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Usage fixe (kW)"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label160.Location = New System.Drawing.Point(429, 109)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(62, 14)
        Me.Label160.TabIndex = 153
        Me.Label160.Text = "Décembre"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label161.Location = New System.Drawing.Point(429, 81)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(62, 14)
        Me.Label161.TabIndex = 152
        Me.Label161.Text = "Novembre"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label162.Location = New System.Drawing.Point(442, 53)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(49, 14)
        Me.Label162.TabIndex = 151
        Me.Label162.Text = "Octobre"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label163.Location = New System.Drawing.Point(425, 25)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(66, 14)
        Me.Label163.TabIndex = 150
        Me.Label163.Text = "Septembre"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label158.Location = New System.Drawing.Point(258, 109)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(32, 14)
        Me.Label158.TabIndex = 151
        Me.Label158.Text = "Aout"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label159.Location = New System.Drawing.Point(249, 81)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(41, 14)
        Me.Label159.TabIndex = 150
        Me.Label159.Text = "Juillet"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label152.Location = New System.Drawing.Point(261, 53)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(29, 14)
        Me.Label152.TabIndex = 155
        Me.Label152.Text = "Juin"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label154.Location = New System.Drawing.Point(59, 109)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(31, 14)
        Me.Label154.TabIndex = 153
        Me.Label154.Text = "Avril"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label153.Location = New System.Drawing.Point(262, 25)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(28, 14)
        Me.Label153.TabIndex = 154
        Me.Label153.Text = "Mai"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label157.Location = New System.Drawing.Point(45, 25)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(45, 14)
        Me.Label157.TabIndex = 150
        Me.Label157.Text = "Janvier"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label156.Location = New System.Drawing.Point(46, 53)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(44, 14)
        Me.Label156.TabIndex = 151
        Me.Label156.Text = "Février"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label155.Location = New System.Drawing.Point(56, 81)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(34, 14)
        Me.Label155.TabIndex = 152
        Me.Label155.Text = "Mars"
        '
        'GlobalTECS
        '
        Me.GlobalTECS.BackColor = System.Drawing.Color.White
        Me.GlobalTECS.Location = New System.Drawing.Point(448, 20)
        Me.GlobalTECS.Name = "GlobalTECS"
        Me.GlobalTECS.Size = New System.Drawing.Size(50, 20)
        Me.GlobalTECS.TabIndex = 63
        '
        'GlobalPertes
        '
        Me.GlobalPertes.BackColor = System.Drawing.Color.White
        Me.GlobalPertes.Location = New System.Drawing.Point(160, 20)
        Me.GlobalPertes.Name = "GlobalPertes"
        Me.GlobalPertes.Size = New System.Drawing.Size(59, 20)
        Me.GlobalPertes.TabIndex = 46
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label151.Location = New System.Drawing.Point(299, 24)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(138, 15)
        Me.Label151.TabIndex = 62
        Me.Label151.Text = "Température d'ECS [°C] : "
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label150.Location = New System.Drawing.Point(48, 24)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(110, 15)
        Me.Label150.TabIndex = 61
        Me.Label150.Text = "Pertes réseau [%] : "
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label149.Location = New System.Drawing.Point(513, 47)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(34, 14)
        Me.Label149.TabIndex = 147
        Me.Label149.Text = "Total"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label148.Location = New System.Drawing.Point(298, 47)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(25, 14)
        Me.Label148.TabIndex = 146
        Me.Label148.Text = "ECS"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label147.Location = New System.Drawing.Point(347, 47)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(66, 14)
        Me.Label147.TabIndex = 145
        Me.Label147.Text = "Usage Fixe"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label146.Location = New System.Drawing.Point(427, 47)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(41, 14)
        Me.Label146.TabIndex = 144
        Me.Label146.Text = "Pertes"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label145.Location = New System.Drawing.Point(213, 47)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(61, 14)
        Me.Label145.TabIndex = 143
        Me.Label145.Text = "Chauffage"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label144.Location = New System.Drawing.Point(107, 47)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(44, 14)
        Me.Label144.TabIndex = 142
        Me.Label144.Text = "Global"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(68, 405)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(34, 14)
        Me.Label120.TabIndex = 64
        Me.Label120.Text = "Total"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(40, 376)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(62, 14)
        Me.Label121.TabIndex = 63
        Me.Label121.Text = "Décembre"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(40, 348)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(62, 14)
        Me.Label122.TabIndex = 62
        Me.Label122.Text = "Novembre"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
End Class
