Partial Class Principal
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Dim Title14 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Title15 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title
        '
        'Chart_DonneesReseau
        '
        Title14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title14.Name = "Title1"
        Title14.Text = "Données réseau"
        Me.Chart_DonneesReseau.Titles.Add(Title14)
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.Chart_BilansMensuels)
        Me.GroupBox58.Location = New System.Drawing.Point(621, 6)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(613, 317)
        Me.GroupBox58.TabIndex = 2
        Me.GroupBox58.TabStop = False
        '
        'ChartArea4
        '
        ChartArea4.AxisX.Maximum = 13.0R
        ChartArea4.AxisX.Minimum = 0.0R
        ChartArea4.AxisX.Title = "Mois"
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.Title = "Energie [MWh]"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.Name = "ChartArea1"
        Me.Chart_BilansMensuels.ChartAreas.Add(ChartArea4)
        Legend4.Alignment = System.Drawing.StringAlignment.Center
        Legend4.Name = "Legend1"
        Me.Chart_BilansMensuels.Legends.Add(Legend4)
        Me.Chart_BilansMensuels.Location = New System.Drawing.Point(6, 13)
        Me.Chart_BilansMensuels.Name = "Chart_BilansMensuels"
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series12.Legend = "Legend1"
        Series12.Name = "Pertes"
        Series12.Points.Add(DataPoint2)
        Series12.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series12.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series13.Legend = "Legend1"
        Series13.Name = "Usage Fixe"
        Series13.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series13.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series14.Legend = "Legend1"
        Series14.Name = "ECS"
        Series14.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series14.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series15.Legend = "Legend1"
        Series15.Name = "Chauffage"
        Series15.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.String
        Series15.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Me.Chart_BilansMensuels.Series.Add(Series12)
        Me.Chart_BilansMensuels.Series.Add(Series13)
        Me.Chart_BilansMensuels.Series.Add(Series14)
        Me.Chart_BilansMensuels.Series.Add(Series15)
        Me.Chart_BilansMensuels.Size = New System.Drawing.Size(601, 294)
        Me.Chart_BilansMensuels.TabIndex = 1
        Me.Chart_BilansMensuels.Text = "Chart2"
        Title15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title15.Name = "Bilans mensuels"
        Title15.Text = "Bilans Mensuels"
        Me.Chart_BilansMensuels.Titles.Add(Title15)
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.Filter = "Fichier OCASIM|*.ocasim"
        '
        'dlgPrintPreview
        '
        Me.dlgPrintPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.dlgPrintPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.dlgPrintPreview.ClientSize = New System.Drawing.Size(400, 300)
        Me.dlgPrintPreview.Enabled = True
        Me.dlgPrintPreview.Icon = CType(resources.GetObject("dlgPrintPreview.Icon"), System.Drawing.Icon)
        Me.dlgPrintPreview.Name = "dlgPrintPreview"
        Me.dlgPrintPreview.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Location = New System.Drawing.Point(36, 419)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(260, 43)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Enregistre les modifications du ballon"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ErrorProvider
        '
        Me.ErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider.ContainerControl = Me
        '
        'OpenFileDialog_FichierClimatique
        '
        Me.OpenFileDialog_FichierClimatique.Filter = "Fichier MTO|*.mto|Autres Fichiers|*.*"
        Me.OpenFileDialog_FichierClimatique.Title = "Ouverture d'un fichier climatique"
        '
        'OpenFileDialog_FichierBesoin
        '
        Me.OpenFileDialog_FichierBesoin.Filter = "Fichier TXT|*.txt|Autres Fichiers|*.*"
        Me.OpenFileDialog_FichierBesoin.Title = "Ouverture d'un fichier besoin"
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1264, 730)
        Me.Controls.Add(Me.Infogen)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(1280, 768)
        Me.MinimumSize = New System.Drawing.Size(1278, 726)
        Me.Name = "Principal"
        Me.Text = "OCaSim SDH - Pré-dimensionnement d'installations solaires sur réseaux de chaleur"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.RechercheWeb_picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_DonneesGeo_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_CapteursSolaires_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Matlab_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Rapport_Picto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Picto_Bilan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Picto_Environnement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Resultats.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.ChartTCS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.ChartCapteur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.Dymola_GroupBox.ResumeLayout(False)
        Me.Dymola_GroupBox.PerformLayout()
        Me.TableauResultats.ResumeLayout(False)
        Me.TableauResultats.PerformLayout()
        CType(Me.DataGridResultatsAnnuels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResultatsMensuels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TabPage_Config.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.TabPage_InfoGéné.ResumeLayout(False)
        Me.GroupBox62.ResumeLayout(False)
        Me.GroupBox62.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_DonnéesGéo.ResumeLayout(False)
        Me.GroupBox_DonnéesGéo.PerformLayout()
        Me.GroupBox_DonneesClimatiques_Fichier.ResumeLayout(False)
        Me.GroupBox_DonneesClimatiques_Fichier.PerformLayout()
        Me.GroupBox_InfoGéné.ResumeLayout(False)
        Me.GroupBox_InfoGéné.PerformLayout()
        Me.Infogen.ResumeLayout(False)
        Me.TabPage_économique.ResumeLayout(False)
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        Me.GroupBox55.ResumeLayout(False)
        CType(Me.ChartEco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Matériel.ResumeLayout(False)
        Me.TabBallons.ResumeLayout(False)
        Me.TabCapteurs.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.GraphRendementCapteur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabBallonStockage.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        CType(Me.ImageBallon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox_AppointPAC.ResumeLayout(False)
        Me.GroupBox_AppointPAC.PerformLayout()
        Me.GroupBox_AppointElec.ResumeLayout(False)
        Me.GroupBox_AppointElec.PerformLayout()
        Me.GroupBox_AppointHydrau.ResumeLayout(False)
        Me.GroupBox_AppointHydrau.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Données.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.Résultats.ResumeLayout(False)
        Me.GroupBox61.ResumeLayout(False)
        CType(Me.Chart_Monotone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox60.ResumeLayout(False)
        CType(Me.Chart_ProfilDeCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox59.ResumeLayout(False)
        CType(Me.Chart_DonneesReseau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox58.ResumeLayout(False)
        CType(Me.Chart_BilansMensuels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
