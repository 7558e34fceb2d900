Partial Class Principal
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox23.Controls.Add(Me.AffichageRapport2)
        Me.GroupBox23.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox23.Location = New System.Drawing.Point(278, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(275, 104)
        Me.GroupBox23.TabIndex = 27
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Rapports"
        '
        'ExportResultat
        '
        Me.ExportResultat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExportResultat.Location = New System.Drawing.Point(6, 74)
        Me.ExportResultat.Name = "ExportResultat"
        Me.ExportResultat.Size = New System.Drawing.Size(223, 23)
        Me.ExportResultat.TabIndex = 20
        Me.ExportResultat.Text = "Export Résultat en XML"
        Me.ExportResultat.UseVisualStyleBackColor = True
        '
        'AffichageRapport
        '
        Me.AffichageRapport.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AffichageRapport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AffichageRapport.Location = New System.Drawing.Point(6, 16)
        Me.AffichageRapport.Name = "AffichageRapport"
        Me.AffichageRapport.Size = New System.Drawing.Size(223, 25)
        Me.AffichageRapport.TabIndex = 19
        Me.AffichageRapport.Text = "Rapport"
        Me.AffichageRapport.UseVisualStyleBackColor = False
        '
        'AffichageRapport2
        '
        Me.AffichageRapport2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AffichageRapport2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AffichageRapport2.Location = New System.Drawing.Point(6, 45)
        Me.AffichageRapport2.Name = "AffichageRapport2"
        Me.AffichageRapport2.Size = New System.Drawing.Size(223, 23)
        Me.AffichageRapport2.TabIndex = 26
        Me.AffichageRapport2.Text = "Rapport Complémentaire"
        Me.AffichageRapport2.UseVisualStyleBackColor = False
        '
        'Dymola_GroupBox
        '
        Me.Dymola_GroupBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Dymola_GroupBox.Controls.Add(Me.Help_Matlab_Picto)
        Me.Dymola_GroupBox.Controls.Add(Me.ChargementNoyauCalcul)
        Me.Dymola_GroupBox.Controls.Add(Me.ProgressBar1)
        Me.Dymola_GroupBox.Controls.Add(Me.Dymola_Generation)
        Me.Dymola_GroupBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.Dymola_GroupBox.Location = New System.Drawing.Point(6, 6)
        Me.Dymola_GroupBox.Name = "Dymola_GroupBox"
        Me.Dymola_GroupBox.Size = New System.Drawing.Size(266, 104)
        Me.Dymola_GroupBox.TabIndex = 23
        Me.Dymola_GroupBox.TabStop = False
        Me.Dymola_GroupBox.Text = "Simulation"
        '
        'ChargementNoyauCalcul
        '
        Me.ChargementNoyauCalcul.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChargementNoyauCalcul.Location = New System.Drawing.Point(19, 54)
        Me.ChargementNoyauCalcul.Name = "ChargementNoyauCalcul"
        Me.ChargementNoyauCalcul.Size = New System.Drawing.Size(180, 13)
        Me.ChargementNoyauCalcul.TabIndex = 29
        Me.ChargementNoyauCalcul.Text = "Calcul en cours"
        Me.ChargementNoyauCalcul.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.No
        Me.ProgressBar1.Location = New System.Drawing.Point(15, 78)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(186, 13)
        Me.ProgressBar1.TabIndex = 28
        Me.ProgressBar1.Visible = False
        '
        'Dymola_Generation
        '
        Me.Dymola_Generation.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Dymola_Generation.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dymola_Generation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dymola_Generation.Location = New System.Drawing.Point(15, 20)
        Me.Dymola_Generation.Name = "Dymola_Generation"
        Me.Dymola_Generation.Size = New System.Drawing.Size(186, 25)
        Me.Dymola_Generation.TabIndex = 22
        Me.Dymola_Generation.Text = "Lancement du Calcul"
        Me.Dymola_Generation.UseVisualStyleBackColor = False
        '
        'TableauResultats
        '
        Me.TableauResultats.Controls.Add(Me.Help_Picto_Bilan)
        Me.TableauResultats.Controls.Add(Me.Label33)
        Me.TableauResultats.Controls.Add(Me.DataGridResultatsAnnuels)
        Me.TableauResultats.Controls.Add(Me.Label15)
        Me.TableauResultats.Controls.Add(Me.DataGridResultatsMensuels)
        Me.TableauResultats.Controls.Add(Me.Label91)
        Me.TableauResultats.Controls.Add(Me.Label92)
        Me.TableauResultats.Controls.Add(Me.Label94)
        Me.TableauResultats.Controls.Add(Me.Label96)
        Me.TableauResultats.Controls.Add(Me.Label76)
        Me.TableauResultats.Controls.Add(Me.Label78)
        Me.TableauResultats.Controls.Add(Me.Label80)
        Me.TableauResultats.Controls.Add(Me.Label82)
        Me.TableauResultats.Controls.Add(Me.Label71)
        Me.TableauResultats.Controls.Add(Me.Label72)
        Me.TableauResultats.Controls.Add(Me.Label73)
        Me.TableauResultats.Controls.Add(Me.Label74)
        Me.TableauResultats.Controls.Add(Me.Label68)
        Me.TableauResultats.Controls.Add(Me.Label69)
        Me.TableauResultats.Controls.Add(Me.Label65)
        Me.TableauResultats.Controls.Add(Me.Label67)
        Me.TableauResultats.Controls.Add(Me.Label66)
        Me.TableauResultats.Controls.Add(Me.Label70)
        Me.TableauResultats.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableauResultats.ForeColor = System.Drawing.Color.SteelBlue
        Me.TableauResultats.Location = New System.Drawing.Point(6, 116)
        Me.TableauResultats.Name = "TableauResultats"
        Me.TableauResultats.Size = New System.Drawing.Size(834, 476)
        Me.TableauResultats.TabIndex = 11
        Me.TableauResultats.TabStop = False
        Me.TableauResultats.Text = "Bilan énergétique"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(716, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 65)
        Me.Label33.TabIndex = 56
        Me.Label33.Text = "Surchauffe [h]"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridResultatsAnnuels
        '
        Me.DataGridResultatsAnnuels.AllowUserToAddRows = False
        Me.DataGridResultatsAnnuels.AllowUserToDeleteRows = False
        Me.DataGridResultatsAnnuels.AllowUserToResizeColumns = False
        Me.DataGridResultatsAnnuels.AllowUserToResizeRows = False
        Me.DataGridResultatsAnnuels.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridResultatsAnnuels.ColumnHeadersVisible = False
        Me.DataGridResultatsAnnuels.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Energie_Eco})
        Me.DataGridResultatsAnnuels.Location = New System.Drawing.Point(65, 434)
        Me.DataGridResultatsAnnuels.Name = "DataGridResultatsAnnuels"
        Me.DataGridResultatsAnnuels.ReadOnly = True
        Me.DataGridResultatsAnnuels.RowHeadersVisible = False
        Me.DataGridResultatsAnnuels.RowTemplate.ReadOnly = True
        Me.DataGridResultatsAnnuels.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResultatsAnnuels.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridResultatsAnnuels.Size = New System.Drawing.Size(759, 31)
        Me.DataGridResultatsAnnuels.TabIndex = 55
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn1.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Irradiation"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 108
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn2.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Capteur"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Width = 108
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn3.HeaderText = "PertesTuyauteries"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.Width = 108
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn4.HeaderText = "PertesStockages"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Width = 108
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn5.HeaderText = "EnergieAppoint"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.Width = 108
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn6.HeaderText = "Energie ECS"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.Width = 108
        '
        'Energie_Eco
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        Me.Energie_Eco.DefaultCellStyle = DataGridViewCellStyle15
        Me.Energie_Eco.HeaderText = "EnergieSolaireUtile"
        Me.Energie_Eco.Name = "Energie_Eco"
        Me.Energie_Eco.ReadOnly = True
        Me.Energie_Eco.Width = 108
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(68, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 65)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "Irradiation [MWh]"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridResultatsMensuels
        '
        Me.DataGridResultatsMensuels.AllowUserToAddRows = False
        Me.DataGridResultatsMensuels.AllowUserToDeleteRows = False
        Me.DataGridResultatsMensuels.AllowUserToResizeColumns = False
        Me.DataGridResultatsMensuels.AllowUserToResizeRows = False
        Me.DataGridResultatsMensuels.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridResultatsMensuels.ColumnHeadersVisible = False
        Me.DataGridResultatsMensuels.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle23.NullValue = Nothing
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResultatsMensuels.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridResultatsMensuels.Location = New System.Drawing.Point(65, 86)
        Me.DataGridResultatsMensuels.Name = "DataGridResultatsMensuels"
        Me.DataGridResultatsMensuels.ReadOnly = True
        Me.DataGridResultatsMensuels.RowHeadersVisible = False
        Me.DataGridResultatsMensuels.RowTemplate.ReadOnly = True
        Me.DataGridResultatsMensuels.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResultatsMensuels.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridResultatsMensuels.Size = New System.Drawing.Size(759, 339)
        Me.DataGridResultatsMensuels.TabIndex = 17
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column1.FillWeight = 90.0!
        Me.Column1.HeaderText = "Irradiation"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Width = 108
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column2.FillWeight = 90.0!
        Me.Column2.HeaderText = "EnergieCapteur"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.Width = 108
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column3.HeaderText = "EnergieSolaireReseau"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.Width = 108
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column4.HeaderText = "EnergieAppoint1"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.Width = 108
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column5.HeaderText = "EnergieAppoint2"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.Width = 108
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.Format = "N1"
        DataGridViewCellStyle21.NullValue = Nothing
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Black
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column6.HeaderText = "TauxCouvertureSolaire"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column6.Width = 108
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Black
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column7.HeaderText = "Surchauffe"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column7.Width = 108
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(6, 442)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(34, 14)
        Me.Label91.TabIndex = 51
        Me.Label91.Text = "Total"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(3, 403)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(62, 14)
        Me.Label92.TabIndex = 50
        Me.Label92.Text = "Décembre"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(3, 375)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(62, 14)
        Me.Label94.TabIndex = 47
        Me.Label94.Text = "Novembre"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(3, 347)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(49, 14)
        Me.Label96.TabIndex = 44
        Me.Label96.Text = "Octobre"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(3, 319)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(66, 14)
        Me.Label76.TabIndex = 41
        Me.Label76.Text = "Septembre"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(3, 291)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(32, 14)
        Me.Label78.TabIndex = 38
        Me.Label78.Text = "Aout"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(3, 263)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(41, 14)
        Me.Label80.TabIndex = 35
        Me.Label80.Text = "Juillet"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(3, 235)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(29, 14)
        Me.Label82.TabIndex = 32
        Me.Label82.Text = "Juin"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(392, 18)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(100, 62)
        Me.Label71.TabIndex = 30
        Me.Label71.Text = "Energie Appoint 1 [MWh]"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(3, 207)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(28, 14)
        Me.Label72.TabIndex = 29
        Me.Label72.Text = "Mai"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(284, 18)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(100, 65)
        Me.Label73.TabIndex = 27
        Me.Label73.Text = "Energie Solaire Réseau [MWh]"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(3, 179)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(31, 14)
        Me.Label74.TabIndex = 26
        Me.Label74.Text = "Avril"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(608, 18)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(102, 62)
        Me.Label68.TabIndex = 24
        Me.Label68.Text = "Taux de couverture solaire [%]"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(3, 151)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(34, 14)
        Me.Label69.TabIndex = 23
        Me.Label69.Text = "Mars"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(500, 18)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(100, 71)
        Me.Label65.TabIndex = 21
        Me.Label65.Text = "Energie Appoint 2 [MWh]"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(3, 123)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(44, 14)
        Me.Label67.TabIndex = 20
        Me.Label67.Text = "Février"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(176, 18)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(102, 65)
        Me.Label66.TabIndex = 19
        Me.Label66.Text = "Energie Capteur [MWh]"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(3, 95)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(45, 14)
        Me.Label70.TabIndex = 14
        Me.Label70.Text = "Janvier"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.ECO_InvestHorsAideParm2)
        Me.GroupBox18.Controls.Add(Me.ECO_AideParTEP)
        Me.GroupBox18.Controls.Add(Me.ECO_LCOE)
        Me.GroupBox18.Controls.Add(Me.ECO_InvestAvecAide)
        Me.GroupBox18.Controls.Add(Me.ECO_AideTotale)
        Me.GroupBox18.Controls.Add(Me.ECO_InvestHorsAide)
        Me.GroupBox18.Controls.Add(Me.Label185)
        Me.GroupBox18.Controls.Add(Me.Label183)
        Me.GroupBox18.Controls.Add(Me.Label182)
        Me.GroupBox18.Controls.Add(Me.Label181)
        Me.GroupBox18.Controls.Add(Me.Label54)
        Me.GroupBox18.Controls.Add(Me.Label53)
        Me.GroupBox18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox18.Location = New System.Drawing.Point(845, 336)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(400, 321)
        Me.GroupBox18.TabIndex = 5
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Bilan économique"
        '
        'ECO_InvestHorsAideParm2
        '
        Me.ECO_InvestHorsAideParm2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_InvestHorsAideParm2.Location = New System.Drawing.Point(332, 78)
        Me.ECO_InvestHorsAideParm2.Name = "ECO_InvestHorsAideParm2"
        Me.ECO_InvestHorsAideParm2.ReadOnly = True
        Me.ECO_InvestHorsAideParm2.Size = New System.Drawing.Size(62, 23)
        Me.ECO_InvestHorsAideParm2.TabIndex = 17
        '
        'ECO_AideParTEP
        '
        Me.ECO_AideParTEP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_AideParTEP.Location = New System.Drawing.Point(332, 278)
        Me.ECO_AideParTEP.Name = "ECO_AideParTEP"
        Me.ECO_AideParTEP.ReadOnly = True
        Me.ECO_AideParTEP.Size = New System.Drawing.Size(62, 23)
        Me.ECO_AideParTEP.TabIndex = 16
        '
        'ECO_LCOE
        '
        Me.ECO_LCOE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_LCOE.Location = New System.Drawing.Point(332, 228)
        Me.ECO_LCOE.Name = "ECO_LCOE"
        Me.ECO_LCOE.ReadOnly = True
        Me.ECO_LCOE.Size = New System.Drawing.Size(62, 23)
        Me.ECO_LCOE.TabIndex = 14
        '
        'ECO_InvestAvecAide
        '
        Me.ECO_InvestAvecAide.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_InvestAvecAide.Location = New System.Drawing.Point(332, 178)
        Me.ECO_InvestAvecAide.Name = "ECO_InvestAvecAide"
        Me.ECO_InvestAvecAide.ReadOnly = True
        Me.ECO_InvestAvecAide.Size = New System.Drawing.Size(62, 23)
        Me.ECO_InvestAvecAide.TabIndex = 13
        '
        'ECO_AideTotale
        '
        Me.ECO_AideTotale.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_AideTotale.Location = New System.Drawing.Point(332, 128)
        Me.ECO_AideTotale.Name = "ECO_AideTotale"
        Me.ECO_AideTotale.ReadOnly = True
        Me.ECO_AideTotale.Size = New System.Drawing.Size(62, 23)
        Me.ECO_AideTotale.TabIndex = 12
        '
        'ECO_InvestHorsAide
        '
        Me.ECO_InvestHorsAide.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_InvestHorsAide.Location = New System.Drawing.Point(332, 28)
        Me.ECO_InvestHorsAide.Name = "ECO_InvestHorsAide"
        Me.ECO_InvestHorsAide.ReadOnly = True
        Me.ECO_InvestHorsAide.Size = New System.Drawing.Size(62, 23)
        Me.ECO_InvestHorsAide.TabIndex = 11
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label185.Location = New System.Drawing.Point(12, 282)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(318, 15)
        Me.Label185.TabIndex = 10
        Me.Label185.Text = "Aide/TEP production solaire sur la durée éco. [€ HT/TEP] :"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label183.Location = New System.Drawing.Point(221, 232)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(109, 15)
        Me.Label183.TabIndex = 8
        Me.Label183.Text = "LCOE [€ HT/MWh] :"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label182.Location = New System.Drawing.Point(140, 182)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(190, 15)
        Me.Label182.TabIndex = 7
        Me.Label182.Text = "Investissement avec aide [k€ HT] :"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label181.Location = New System.Drawing.Point(94, 82)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(236, 15)
        Me.Label181.TabIndex = 6
        Me.Label181.Text = "Investissement hors aide au m² [€ HT/m²] :"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(217, 132)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(113, 15)
        Me.Label54.TabIndex = 5
        Me.Label54.Text = "Aide totale [k€ HT] :"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(140, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(190, 15)
        Me.Label53.TabIndex = 4
        Me.Label53.Text = "Investissement hors aide [k€ HT] :"
        '
        'TabPage_Config
        '
        Me.TabPage_Config.BackColor = System.Drawing.Color.White
        Me.TabPage_Config.Controls.Add(Me.GroupBox2)
        Me.TabPage_Config.Controls.Add(Me.GroupBox4)
        Me.TabPage_Config.Controls.Add(Me.GroupBox7)
        Me.TabPage_Config.Controls.Add(Me.GroupBox22)
        Me.TabPage_Config.Controls.Add(Me.GroupBox3)
        Me.TabPage_Config.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TabPage_Config.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_Config.Name = "TabPage_Config"
        Me.TabPage_Config.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Config.Size = New System.Drawing.Size(1252, 667)
        Me.TabPage_Config.TabIndex = 1
        Me.TabPage_Config.Text = "Installation solaire"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox32)
        Me.GroupBox2.Controls.Add(Me.GroupBox31)
        Me.GroupBox2.Controls.Add(Me.GroupBox30)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(555, 197)
        Me.GroupBox2.TabIndex = 53
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Type d'installation"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.RadioRetourRetour)
        Me.GroupBox32.Controls.Add(Me.RadioRetourDepart)
        Me.GroupBox32.Location = New System.Drawing.Point(8, 132)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(538, 52)
        Me.GroupBox32.TabIndex = 59
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Raccordement réseau"
        '
        'RadioRetourRetour
        '
        Me.RadioRetourRetour.AutoSize = True
        Me.RadioRetourRetour.Location = New System.Drawing.Point(84, 21)
        Me.RadioRetourRetour.Name = "RadioRetourRetour"
        Me.RadioRetourRetour.Size = New System.Drawing.Size(96, 18)
        Me.RadioRetourRetour.TabIndex = 56
        Me.RadioRetourRetour.TabStop = True
        Me.RadioRetourRetour.Text = "retour/retour"
        Me.RadioRetourRetour.UseVisualStyleBackColor = True
        '
        'RadioRetourDepart
        '
        Me.RadioRetourDepart.AutoSize = True
        Me.RadioRetourDepart.Location = New System.Drawing.Point(356, 21)
        Me.RadioRetourDepart.Name = "RadioRetourDepart"
        Me.RadioRetourDepart.Size = New System.Drawing.Size(99, 18)
        Me.RadioRetourDepart.TabIndex = 57
        Me.RadioRetourDepart.TabStop = True
        Me.RadioRetourDepart.Text = "retour/départ"
        Me.RadioRetourDepart.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.RadioAvec)
        Me.GroupBox31.Controls.Add(Me.RadioSans)
        Me.GroupBox31.Location = New System.Drawing.Point(8, 74)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(538, 54)
        Me.GroupBox31.TabIndex = 58
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Stockage journalier"
        '
        'RadioAvec
        '
        Me.RadioAvec.AutoSize = True
        Me.RadioAvec.Location = New System.Drawing.Point(84, 22)
        Me.RadioAvec.Name = "RadioAvec"
        Me.RadioAvec.Size = New System.Drawing.Size(49, 18)
        Me.RadioAvec.TabIndex = 53
        Me.RadioAvec.TabStop = True
        Me.RadioAvec.Text = "avec"
        Me.RadioAvec.UseVisualStyleBackColor = True
        '
        'RadioSans
        '
        Me.RadioSans.AutoSize = True
        Me.RadioSans.Location = New System.Drawing.Point(356, 22)
        Me.RadioSans.Name = "RadioSans"
        Me.RadioSans.Size = New System.Drawing.Size(51, 18)
        Me.RadioSans.TabIndex = 54
        Me.RadioSans.TabStop = True
        Me.RadioSans.Text = "sans"
        Me.RadioSans.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.RadioDecentralise)
        Me.GroupBox30.Controls.Add(Me.RadioCentralise)
        Me.GroupBox30.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(538, 53)
        Me.GroupBox30.TabIndex = 1
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Champ solaire"
        '
        'RadioDecentralise
        '
        Me.RadioDecentralise.AutoSize = True
        Me.RadioDecentralise.Location = New System.Drawing.Point(356, 20)
        Me.RadioDecentralise.Name = "RadioDecentralise"
        Me.RadioDecentralise.Size = New System.Drawing.Size(95, 18)
        Me.RadioDecentralise.TabIndex = 58
        Me.RadioDecentralise.TabStop = True
        Me.RadioDecentralise.Text = "Decentralisé"
        Me.RadioDecentralise.UseVisualStyleBackColor = True
        '
        'RadioCentralise
        '
        Me.RadioCentralise.AutoSize = True
        Me.RadioCentralise.Location = New System.Drawing.Point(84, 20)
        Me.RadioCentralise.Name = "RadioCentralise"
        Me.RadioCentralise.Size = New System.Drawing.Size(80, 18)
        Me.RadioCentralise.TabIndex = 51
        Me.RadioCentralise.TabStop = True
        Me.RadioCentralise.Text = "centralisé"
        Me.RadioCentralise.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.ComboIsolantBallon)
        Me.GroupBox4.Controls.Add(Me.VolumeBallon)
        Me.GroupBox4.Controls.Add(Me.HauteurBallon)
        Me.GroupBox4.Controls.Add(Me.EpaisseurIsolantBallon)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 558)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(556, 100)
        Me.GroupBox4.TabIndex = 34
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ballon de stockage"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(294, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 14)
        Me.Label11.TabIndex = 49
        Me.Label11.Text = "Type d'isolant :"
        '
        'ComboIsolantBallon
        '
        Me.ComboIsolantBallon.FormattingEnabled = True
        Me.ComboIsolantBallon.Items.AddRange(New Object() {"Laine de verre", "Laine de roche", "Polyuréthane rigide", "Polystyrène expansé", "Polyéthylène"})
        Me.ComboIsolantBallon.Location = New System.Drawing.Point(385, 31)
        Me.ComboIsolantBallon.Name = "ComboIsolantBallon"
        Me.ComboIsolantBallon.Size = New System.Drawing.Size(165, 22)
        Me.ComboIsolantBallon.TabIndex = 2
        '
        'VolumeBallon
        '
        Me.VolumeBallon.BackColor = System.Drawing.Color.White
        Me.VolumeBallon.Location = New System.Drawing.Point(177, 32)
        Me.VolumeBallon.Name = "VolumeBallon"
        Me.VolumeBallon.Size = New System.Drawing.Size(75, 22)
        Me.VolumeBallon.TabIndex = 51
        '
        'HauteurBallon
        '
        Me.HauteurBallon.BackColor = System.Drawing.Color.White
        Me.HauteurBallon.Location = New System.Drawing.Point(177, 61)
        Me.HauteurBallon.Name = "HauteurBallon"
        Me.HauteurBallon.Size = New System.Drawing.Size(75, 22)
        Me.HauteurBallon.TabIndex = 50
        '
        'EpaisseurIsolantBallon
        '
        Me.EpaisseurIsolantBallon.BackColor = System.Drawing.Color.White
        Me.EpaisseurIsolantBallon.Location = New System.Drawing.Point(475, 60)
        Me.EpaisseurIsolantBallon.Name = "EpaisseurIsolantBallon"
        Me.EpaisseurIsolantBallon.Size = New System.Drawing.Size(75, 22)
        Me.EpaisseurIsolantBallon.TabIndex = 49
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(330, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(143, 14)
        Me.Label31.TabIndex = 44
        Me.Label31.Text = "Epaisseur isolant (mm) : "
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(94, 65)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(81, 14)
        Me.Label30.TabIndex = 43
        Me.Label30.Text = "Hauteur (m) : "
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(88, 36)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(87, 14)
        Me.Label29.TabIndex = 42
        Me.Label29.Text = "Volume (m3)  : "
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.GroupBox27)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox7.Location = New System.Drawing.Point(7, 209)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(556, 343)
        Me.GroupBox7.TabIndex = 33
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Installation Solaire"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Button4)
        Me.GroupBox27.Controls.Add(Me.Label28)
        Me.GroupBox27.Controls.Add(Me.EpaisseurIsolant)
        Me.GroupBox27.Controls.Add(Me.ComboIsolantTuyau)
        Me.GroupBox27.Controls.Add(Me.Label16)
        Me.GroupBox27.Controls.Add(Me.Label26)
        Me.GroupBox27.Controls.Add(Me.Label27)
        Me.GroupBox27.Controls.Add(Me.DiametreTuyaux)
        Me.GroupBox27.Controls.Add(Me.LongueurTuyaux)
        Me.GroupBox27.Location = New System.Drawing.Point(6, 209)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(544, 128)
        Me.GroupBox27.TabIndex = 46
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Boucle solaire"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(283, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(89, 14)
        Me.Label28.TabIndex = 46
        Me.Label28.Text = "Type d'isolant :"
        '
        'EpaisseurIsolant
        '
        Me.EpaisseurIsolant.BackColor = System.Drawing.Color.White
        Me.EpaisseurIsolant.Location = New System.Drawing.Point(221, 86)
        Me.EpaisseurIsolant.Name = "EpaisseurIsolant"
        Me.EpaisseurIsolant.Size = New System.Drawing.Size(75, 22)
        Me.EpaisseurIsolant.TabIndex = 47
        '
        'ComboIsolantTuyau
        '
        Me.ComboIsolantTuyau.FormattingEnabled = True
        Me.ComboIsolantTuyau.Items.AddRange(New Object() {"Laine de verre", "Laine de roche", "Polyuréthane rigide", "Polystyrène expansé", "Polyéthylène"})
        Me.ComboIsolantTuyau.Location = New System.Drawing.Point(374, 17)
        Me.ComboIsolantTuyau.Name = "ComboIsolantTuyau"
        Me.ComboIsolantTuyau.Size = New System.Drawing.Size(164, 22)
        Me.ComboIsolantTuyau.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(83, 62)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(136, 14)
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Diamètre tuyaux (mm) : "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(15, 22)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(154, 14)
        Me.Label26.TabIndex = 42
        Me.Label26.Text = "Longueur tuyaux aller (m) : "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(76, 90)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(143, 14)
        Me.Label27.TabIndex = 45
        Me.Label27.Text = "Epaisseur isolant (mm) : "
        '
        'DiametreTuyaux
        '
        Me.DiametreTuyaux.BackColor = System.Drawing.Color.White
        Me.DiametreTuyaux.Location = New System.Drawing.Point(221, 58)
        Me.DiametreTuyaux.Name = "DiametreTuyaux"
        Me.DiametreTuyaux.Size = New System.Drawing.Size(75, 22)
        Me.DiametreTuyaux.TabIndex = 43
        '
        'LongueurTuyaux
        '
        Me.LongueurTuyaux.BackColor = System.Drawing.Color.White
        Me.LongueurTuyaux.Location = New System.Drawing.Point(171, 18)
        Me.LongueurTuyaux.Name = "LongueurTuyaux"
        Me.LongueurTuyaux.Size = New System.Drawing.Size(75, 22)
        Me.LongueurTuyaux.TabIndex = 44
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox5)
        Me.GroupBox8.Controls.Add(Me.Help_CapteursSolaires_Picto)
        Me.GroupBox8.Controls.Add(Me.Azimuth)
        Me.GroupBox8.Controls.Add(Me.SEntreeTotale)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.ComboNomCapteur)
        Me.GroupBox8.Controls.Add(Me.Label50)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.Slope)
        Me.GroupBox8.Controls.Add(Me.Label51)
        Me.GroupBox8.Controls.Add(Me.Label48)
    End Sub

End Class
