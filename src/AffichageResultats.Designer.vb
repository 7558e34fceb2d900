<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AffichageResultats
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AffichageResultats))
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EtudeRealiseePar = New System.Windows.Forms.TextBox()
        Me.DateTime = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MaitreOuvrage = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox_InfoGéné = New System.Windows.Forms.GroupBox()
        Me.NomProjet = New System.Windows.Forms.TextBox()
        Me.Adresse2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Adresse1 = New System.Windows.Forms.TextBox()
        Me.Ville = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox_DonnéesGéo = New System.Windows.Forms.GroupBox()
        Me.StationMeteo = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.NomCapteur = New System.Windows.Forms.TextBox()
        Me.Azimuth = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Slope = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.SEntreeTotale = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.SEntreeUnitaire = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.a1 = New System.Windows.Forms.TextBox()
        Me.a2 = New System.Windows.Forms.TextBox()
        Me.Eta0 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.NombreCapteur = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.Tretour = New System.Windows.Forms.TextBox()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.Tdepart = New System.Windows.Forms.TextBox()
        Me.GroupBox58 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ChartCapteur = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Image = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SommaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀproposdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersonnaliserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RétablirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CouperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SélectionnertoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrersousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AperçuavantimpressionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Fiche = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.VolumeBallon = New System.Windows.Forms.TextBox()
        Me.HauteurBallon = New System.Windows.Forms.TextBox()
        Me.EpaisseurIsolantBallon = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.ECO_InvestHorsAideParm2 = New System.Windows.Forms.TextBox()
        Me.ECO_AideParTEP = New System.Windows.Forms.TextBox()
        Me.ECO_LCOE = New System.Windows.Forms.TextBox()
        Me.ECO_InvestAvecAide = New System.Windows.Forms.TextBox()
        Me.ECO_AideTotale = New System.Windows.Forms.TextBox()
        Me.ECO_InvestHorsAide = New System.Windows.Forms.TextBox()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.LabelCO2evite = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TableauResultats = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.DataGridResultatsAnnuels = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Energie_Eco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridResultatsMensuels = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.NoyauCalcul = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Efficiency1 = New System.Windows.Forms.TextBox()
        Me.PuissanceMaxBois = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Efficiency2 = New System.Windows.Forms.TextBox()
        Me.PuissanceMaxGaz = New System.Windows.Forms.TextBox()
        Me.ReseauDebJ = New System.Windows.Forms.TextBox()
        Me.ReseauFinJ = New System.Windows.Forms.TextBox()
        Me.ReseauFinM = New System.Windows.Forms.TextBox()
        Me.ReseauDebM = New System.Windows.Forms.TextBox()
        Me.ComboEnergieAppoint1 = New System.Windows.Forms.TextBox()
        Me.ComboMaintenanceAnnuelleBois = New System.Windows.Forms.TextBox()
        Me.ComboMaintenanceReguliereBois = New System.Windows.Forms.TextBox()
        Me.ComboMaintenanceReguliereGaz = New System.Windows.Forms.TextBox()
        Me.ComboMaintenanceAnnuelleGaz = New System.Windows.Forms.TextBox()
        Me.ComboEnergieAppoint2 = New System.Windows.Forms.TextBox()
        Me.ComboIsolantBallon = New System.Windows.Forms.TextBox()
        Me.DescripEnergRes = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ChartEco = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_InfoGéné.SuspendLayout()
        Me.GroupBox_DonnéesGéo.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartCapteur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Fiche.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.TableauResultats.SuspendLayout()
        CType(Me.DataGridResultatsAnnuels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResultatsMensuels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ChartEco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.EtudeRealiseePar)
        Me.GroupBox1.Controls.Add(Me.DateTime)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.MaitreOuvrage)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 277)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 127)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Données Etudes"
        '
        'EtudeRealiseePar
        '
        Me.EtudeRealiseePar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EtudeRealiseePar.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtudeRealiseePar.Location = New System.Drawing.Point(124, 58)
        Me.EtudeRealiseePar.Name = "EtudeRealiseePar"
        Me.EtudeRealiseePar.ReadOnly = True
        Me.EtudeRealiseePar.Size = New System.Drawing.Size(200, 23)
        Me.EtudeRealiseePar.TabIndex = 6
        Me.EtudeRealiseePar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTime
        '
        Me.DateTime.CalendarTitleBackColor = System.Drawing.Color.WhiteSmoke
        Me.DateTime.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.Location = New System.Drawing.Point(124, 91)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.Size = New System.Drawing.Size(200, 23)
        Me.DateTime.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(7, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Etude réalisée par :"
        '
        'MaitreOuvrage
        '
        Me.MaitreOuvrage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaitreOuvrage.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaitreOuvrage.Location = New System.Drawing.Point(124, 25)
        Me.MaitreOuvrage.Name = "MaitreOuvrage"
        Me.MaitreOuvrage.ReadOnly = True
        Me.MaitreOuvrage.Size = New System.Drawing.Size(200, 23)
        Me.MaitreOuvrage.TabIndex = 5
        Me.MaitreOuvrage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Maitre d'Ouvrage :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(7, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Date de l'étude :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(7, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Station météorologique :"
        '
        'GroupBox_InfoGéné
        '
        Me.GroupBox_InfoGéné.Controls.Add(Me.NomProjet)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Adresse2)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label3)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Adresse1)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Ville)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label8)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label1)
        Me.GroupBox_InfoGéné.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_InfoGéné.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox_InfoGéné.Location = New System.Drawing.Point(13, 128)
        Me.GroupBox_InfoGéné.Name = "GroupBox_InfoGéné"
        Me.GroupBox_InfoGéné.Size = New System.Drawing.Size(368, 143)
        Me.GroupBox_InfoGéné.TabIndex = 1
        Me.GroupBox_InfoGéné.TabStop = False
        Me.GroupBox_InfoGéné.Text = "Informations générales sur le projet"
        '
        'NomProjet
        '
        Me.NomProjet.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NomProjet.Location = New System.Drawing.Point(124, 22)
        Me.NomProjet.Name = "NomProjet"
        Me.NomProjet.ReadOnly = True
        Me.NomProjet.Size = New System.Drawing.Size(200, 23)
        Me.NomProjet.TabIndex = 1
        '
        'Adresse2
        '
        Me.Adresse2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Adresse2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse2.Location = New System.Drawing.Point(124, 83)
        Me.Adresse2.Name = "Adresse2"
        Me.Adresse2.ReadOnly = True
        Me.Adresse2.Size = New System.Drawing.Size(200, 23)
        Me.Adresse2.TabIndex = 3
        Me.Adresse2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Adresse :"
        '
        'Adresse1
        '
        Me.Adresse1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Adresse1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse1.Location = New System.Drawing.Point(124, 52)
        Me.Adresse1.Name = "Adresse1"
        Me.Adresse1.ReadOnly = True
        Me.Adresse1.Size = New System.Drawing.Size(200, 23)
        Me.Adresse1.TabIndex = 2
        Me.Adresse1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ville
        '
        Me.Ville.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Ville.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ville.Location = New System.Drawing.Point(124, 112)
        Me.Ville.Name = "Ville"
        Me.Ville.ReadOnly = True
        Me.Ville.Size = New System.Drawing.Size(200, 23)
        Me.Ville.TabIndex = 4
        Me.Ville.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Ville :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nom du projet :"
        '
        'GroupBox_DonnéesGéo
        '
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.StationMeteo)
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.Label6)
        Me.GroupBox_DonnéesGéo.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_DonnéesGéo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox_DonnéesGéo.Location = New System.Drawing.Point(13, 410)
        Me.GroupBox_DonnéesGéo.Name = "GroupBox_DonnéesGéo"
        Me.GroupBox_DonnéesGéo.Size = New System.Drawing.Size(368, 78)
        Me.GroupBox_DonnéesGéo.TabIndex = 2
        Me.GroupBox_DonnéesGéo.TabStop = False
        Me.GroupBox_DonnéesGéo.Text = "Données géographiques"
        '
        'StationMeteo
        '
        Me.StationMeteo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StationMeteo.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StationMeteo.Location = New System.Drawing.Point(154, 24)
        Me.StationMeteo.Name = "StationMeteo"
        Me.StationMeteo.ReadOnly = True
        Me.StationMeteo.Size = New System.Drawing.Size(200, 23)
        Me.StationMeteo.TabIndex = 10
        Me.StationMeteo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.NomCapteur)
        Me.GroupBox7.Controls.Add(Me.Azimuth)
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.Slope)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.SEntreeTotale)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.NombreCapteur)
        Me.GroupBox7.Controls.Add(Me.Label48)
        Me.GroupBox7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(13, 891)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(807, 136)
        Me.GroupBox7.TabIndex = 36
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Capteurs Solaires"
        '
        'NomCapteur
        '
        Me.NomCapteur.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NomCapteur.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomCapteur.Location = New System.Drawing.Point(124, 23)
        Me.NomCapteur.Name = "NomCapteur"
        Me.NomCapteur.ReadOnly = True
        Me.NomCapteur.Size = New System.Drawing.Size(357, 23)
        Me.NomCapteur.TabIndex = 39
        '
        'Azimuth
        '
        Me.Azimuth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Azimuth.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Azimuth.Location = New System.Drawing.Point(422, 96)
        Me.Azimuth.Name = "Azimuth"
        Me.Azimuth.ReadOnly = True
        Me.Azimuth.Size = New System.Drawing.Size(59, 23)
        Me.Azimuth.TabIndex = 38
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(256, 100)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(164, 15)
        Me.Label51.TabIndex = 37
        Me.Label51.Text = "Orientation des capteurs (°) :"
        '
        'Slope
        '
        Me.Slope.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Slope.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slope.Location = New System.Drawing.Point(173, 95)
        Me.Slope.Name = "Slope"
        Me.Slope.ReadOnly = True
        Me.Slope.Size = New System.Drawing.Size(59, 23)
        Me.Slope.TabIndex = 36
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(7, 99)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(164, 15)
        Me.Label50.TabIndex = 35
        Me.Label50.Text = "Inclinaison des capteurs (°) :"
        '
        'SEntreeTotale
        '
        Me.SEntreeTotale.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SEntreeTotale.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEntreeTotale.Location = New System.Drawing.Point(422, 61)
        Me.SEntreeTotale.Name = "SEntreeTotale"
        Me.SEntreeTotale.ReadOnly = True
        Me.SEntreeTotale.Size = New System.Drawing.Size(59, 23)
        Me.SEntreeTotale.TabIndex = 34
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(239, 65)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(181, 15)
        Me.Label46.TabIndex = 33
        Me.Label46.Text = "Surface totale de capteurs (m²) :"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.SEntreeUnitaire)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.a1)
        Me.GroupBox8.Controls.Add(Me.a2)
        Me.GroupBox8.Controls.Add(Me.Eta0)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Location = New System.Drawing.Point(492, 9)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(307, 119)
        Me.GroupBox8.TabIndex = 32
        Me.GroupBox8.TabStop = False
        '
        'SEntreeUnitaire
        '
        Me.SEntreeUnitaire.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SEntreeUnitaire.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEntreeUnitaire.Location = New System.Drawing.Point(236, 90)
        Me.SEntreeUnitaire.Name = "SEntreeUnitaire"
        Me.SEntreeUnitaire.ReadOnly = True
        Me.SEntreeUnitaire.Size = New System.Drawing.Size(59, 23)
        Me.SEntreeUnitaire.TabIndex = 31
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(10, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(157, 15)
        Me.Label44.TabIndex = 24
        Me.Label44.Text = "Coefficient optique eta0 (-) :"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(10, 66)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(201, 15)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = "Coefficient de pertes a2 (W/m².°C²) :"
        '
        'a1
        '
        Me.a1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.a1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a1.Location = New System.Drawing.Point(236, 38)
        Me.a1.Name = "a1"
        Me.a1.ReadOnly = True
        Me.a1.Size = New System.Drawing.Size(59, 23)
        Me.a1.TabIndex = 27
        '
        'a2
        '
        Me.a2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.a2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a2.Location = New System.Drawing.Point(236, 64)
        Me.a2.Name = "a2"
        Me.a2.ReadOnly = True
        Me.a2.Size = New System.Drawing.Size(59, 23)
        Me.a2.TabIndex = 29
        '
        'Eta0
        '
        Me.Eta0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Eta0.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eta0.Location = New System.Drawing.Point(236, 12)
        Me.Eta0.Name = "Eta0"
        Me.Eta0.ReadOnly = True
        Me.Eta0.Size = New System.Drawing.Size(59, 23)
        Me.Eta0.TabIndex = 25
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(10, 40)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(197, 15)
        Me.Label43.TabIndex = 26
        Me.Label43.Text = "Coefficient de pertes a1 (W/m².°C) :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(10, 92)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(164, 15)
        Me.Label41.TabIndex = 30
        Me.Label41.Text = "Surface Entrée Unitaire (m²) :"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(7, 25)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 15)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "Capteur :"
        '
        'NombreCapteur
        '
        Me.NombreCapteur.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NombreCapteur.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreCapteur.Location = New System.Drawing.Point(173, 60)
        Me.NombreCapteur.Name = "NombreCapteur"
        Me.NombreCapteur.ReadOnly = True
        Me.NombreCapteur.Size = New System.Drawing.Size(59, 23)
        Me.NombreCapteur.TabIndex = 19
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(46, 63)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(123, 15)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = "Nombre de capteurs :"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.PictureBox25)
        Me.GroupBox22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox22.Location = New System.Drawing.Point(389, 112)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(690, 376)
        Me.GroupBox22.TabIndex = 35
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Schéma de principe de l'installation"
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = My.Resources.Resources.installationSolaire
        Me.PictureBox25.Location = New System.Drawing.Point(92, 26)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(507, 332)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 0
        Me.PictureBox25.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox2)
        Me.GroupBox6.Controls.Add(Me.GroupBox35)
        Me.GroupBox6.Controls.Add(Me.GroupBox40)
        Me.GroupBox6.Controls.Add(Me.GroupBox37)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(13, 494)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(232, 395)
        Me.GroupBox6.TabIndex = 34
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Données réseau"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.ReseauFinM)
        Me.GroupBox35.Controls.Add(Me.Label22)
        Me.GroupBox35.Controls.Add(Me.ReseauDebM)
        Me.GroupBox35.Controls.Add(Me.ReseauFinJ)
        Me.GroupBox35.Controls.Add(Me.Label14)
        Me.GroupBox35.Controls.Add(Me.ReseauDebJ)
        Me.GroupBox35.Location = New System.Drawing.Point(10, 154)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(211, 86)
        Me.GroupBox35.TabIndex = 37
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Période de chauffage"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(34, 27)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 15)
        Me.Label22.TabIndex = 63
        Me.Label22.Text = "Du"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(35, 57)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 15)
        Me.Label14.TabIndex = 64
        Me.Label14.Text = "Au"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Tretour)
        Me.GroupBox40.Location = New System.Drawing.Point(10, 91)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(211, 57)
        Me.GroupBox40.TabIndex = 36
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Température de retour"
        '
        'Tretour
        '
        Me.Tretour.Location = New System.Drawing.Point(6, 22)
        Me.Tretour.Name = "Tretour"
        Me.Tretour.ReadOnly = True
        Me.Tretour.Size = New System.Drawing.Size(195, 23)
        Me.Tretour.TabIndex = 1
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Tdepart)
        Me.GroupBox37.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(211, 63)
        Me.GroupBox37.TabIndex = 35
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Température de départ"
        '
        'Tdepart
        '
        Me.Tdepart.Location = New System.Drawing.Point(6, 24)
        Me.Tdepart.Name = "Tdepart"
        Me.Tdepart.ReadOnly = True
        Me.Tdepart.Size = New System.Drawing.Size(195, 23)
        Me.Tdepart.TabIndex = 0
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.ChartEco)
        Me.GroupBox58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox58.Location = New System.Drawing.Point(252, 494)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(465, 395)
        Me.GroupBox58.TabIndex = 34
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Données économiques"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.TitreOcaSim
        Me.PictureBox1.Location = New System.Drawing.Point(7, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(376, 101)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Logo
        Me.PictureBox2.Location = New System.Drawing.Point(779, 29)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(300, 77)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 39
        Me.PictureBox2.TabStop = False
        '
        'ChartCapteur
        '
        ChartArea1.Name = "ChartArea1"
        Me.ChartCapteur.ChartAreas.Add(ChartArea1)
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.ChartCapteur.Legends.Add(Legend1)
        Me.ChartCapteur.Location = New System.Drawing.Point(795, 1064)
        Me.ChartCapteur.Name = "ChartCapteur"
        Series1.ChartArea = "ChartArea1"
        Series1.Color = System.Drawing.Color.DarkOrange
        Series1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.Legend = "Legend1"
        Series1.LegendText = "QCapteur"
        Series1.Name = "Series1"
        Series1.ShadowColor = System.Drawing.Color.Transparent
        Me.ChartCapteur.Series.Add(Series1)
        Me.ChartCapteur.Size = New System.Drawing.Size(291, 224)
        Me.ChartCapteur.TabIndex = 41
        Me.ChartCapteur.Text = "Chart7"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 1572)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(361, 13)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "Cet outil a été developpé par le CALRENIA dans le cadre du projet OCaSim."
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Image, Me.QuitterToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1127, 24)
        Me.MenuStrip1.TabIndex = 44
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Image
        '
        Me.Image.Name = "Image"
        Me.Image.Size = New System.Drawing.Size(163, 20)
        Me.Image.Text = "Créer une image de la fiche"
        '
        'QuitterToolStripMenuItem1
        '
        Me.QuitterToolStripMenuItem1.Name = "QuitterToolStripMenuItem1"
        Me.QuitterToolStripMenuItem1.Size = New System.Drawing.Size(97, 20)
        Me.QuitterToolStripMenuItem1.Text = "Fermer la fiche"
        '
        'SommaireToolStripMenuItem
        '
        Me.SommaireToolStripMenuItem.Name = "SommaireToolStripMenuItem"
        Me.SommaireToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.SommaireToolStripMenuItem.Text = "&Sommaire"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'RechercherToolStripMenuItem
        '
        Me.RechercherToolStripMenuItem.Name = "RechercherToolStripMenuItem"
        Me.RechercherToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.RechercherToolStripMenuItem.Text = "&Rechercher"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(6, 6)
        '
        'ÀproposdeToolStripMenuItem
        '
        Me.ÀproposdeToolStripMenuItem.Name = "ÀproposdeToolStripMenuItem"
        Me.ÀproposdeToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.ÀproposdeToolStripMenuItem.Text = "À &propos de..."
        '
        'PersonnaliserToolStripMenuItem
        '
        Me.PersonnaliserToolStripMenuItem.Name = "PersonnaliserToolStripMenuItem"
        Me.PersonnaliserToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.PersonnaliserToolStripMenuItem.Text = "&Personnaliser"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'AnnulerToolStripMenuItem
        '
        Me.AnnulerToolStripMenuItem.Name = "AnnulerToolStripMenuItem"
        Me.AnnulerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.AnnulerToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.AnnulerToolStripMenuItem.Text = "&Annuler"
        '
        'RétablirToolStripMenuItem
        '
        Me.RétablirToolStripMenuItem.Name = "RétablirToolStripMenuItem"
        Me.RétablirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RétablirToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.RétablirToolStripMenuItem.Text = "&Rétablir"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(6, 6)
        '
        'CouperToolStripMenuItem
        '
        Me.CouperToolStripMenuItem.Image = CType(resources.GetObject("CouperToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CouperToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CouperToolStripMenuItem.Name = "CouperToolStripMenuItem"
        Me.CouperToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CouperToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.CouperToolStripMenuItem.Text = "&Couper"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = CType(resources.GetObject("CopierToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopierToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.CopierToolStripMenuItem.Text = "Co&pier"
        '
        'CollerToolStripMenuItem
        '
        Me.CollerToolStripMenuItem.Image = CType(resources.GetObject("CollerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CollerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CollerToolStripMenuItem.Name = "CollerToolStripMenuItem"
        Me.CollerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.CollerToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.CollerToolStripMenuItem.Text = "Co&ller"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(6, 6)
        '
        'SélectionnertoutToolStripMenuItem
        '
        Me.SélectionnertoutToolStripMenuItem.Name = "SélectionnertoutToolStripMenuItem"
        Me.SélectionnertoutToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.SélectionnertoutToolStripMenuItem.Text = "Sélectio&nner tout"
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.Image = CType(resources.GetObject("NouveauToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NouveauToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.NouveauToolStripMenuItem.Text = "&Nouveau"
        '
        'OuvrirToolStripMenuItem
        '
        Me.OuvrirToolStripMenuItem.Image = CType(resources.GetObject("OuvrirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OuvrirToolStripMenuItem.Name = "OuvrirToolStripMenuItem"
        Me.OuvrirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OuvrirToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.OuvrirToolStripMenuItem.Text = "&Ouvrir"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 6)
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        '
        'EnregistrersousToolStripMenuItem
        '
        Me.EnregistrersousToolStripMenuItem.Name = "EnregistrersousToolStripMenuItem"
        Me.EnregistrersousToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.EnregistrersousToolStripMenuItem.Text = "Enregistrer &sous"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.Image = CType(resources.GetObject("ImprimerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.ImprimerToolStripMenuItem.Text = "&Imprimer"
        '
        'AperçuavantimpressionToolStripMenuItem
        '
        Me.AperçuavantimpressionToolStripMenuItem.Image = CType(resources.GetObject("AperçuavantimpressionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AperçuavantimpressionToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AperçuavantimpressionToolStripMenuItem.Name = "AperçuavantimpressionToolStripMenuItem"
        Me.AperçuavantimpressionToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.AperçuavantimpressionToolStripMenuItem.Text = "Aperçu a&vant impression"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'Fiche
        '
        Me.Fiche.Controls.Add(Me.GroupBox3)
        Me.Fiche.Controls.Add(Me.GroupBox4)
        Me.Fiche.Controls.Add(Me.Label9)
        Me.Fiche.Controls.Add(Me.ChartCapteur)
        Me.Fiche.Controls.Add(Me.GroupBox58)
        Me.Fiche.Controls.Add(Me.GroupBox18)
        Me.Fiche.Controls.Add(Me.GroupBox24)
        Me.Fiche.Controls.Add(Me.TableauResultats)
        Me.Fiche.Controls.Add(Me.NoyauCalcul)
        Me.Fiche.Controls.Add(Me.PictureBox1)
        Me.Fiche.Controls.Add(Me.Label10)
        Me.Fiche.Controls.Add(Me.PictureBox2)
        Me.Fiche.Controls.Add(Me.GroupBox22)
        Me.Fiche.Controls.Add(Me.GroupBox_InfoGéné)
        Me.Fiche.Controls.Add(Me.GroupBox1)
        Me.Fiche.Controls.Add(Me.GroupBox7)
        Me.Fiche.Controls.Add(Me.GroupBox_DonnéesGéo)
        Me.Fiche.Controls.Add(Me.GroupBox6)
        Me.Fiche.Location = New System.Drawing.Point(5, 25)
        Me.Fiche.Name = "Fiche"
        Me.Fiche.Size = New System.Drawing.Size(1122, 1594)
        Me.Fiche.TabIndex = 45
        Me.Fiche.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboIsolantBallon)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.VolumeBallon)
        Me.GroupBox4.Controls.Add(Me.HauteurBallon)
        Me.GroupBox4.Controls.Add(Me.EpaisseurIsolantBallon)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(828, 891)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(251, 137)
        Me.GroupBox4.TabIndex = 53
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ballon de stockage"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(15, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 13)
        Me.Label11.TabIndex = 49
        Me.Label11.Text = "Type d'isolant :"
        '
        'VolumeBallon
        '
        Me.VolumeBallon.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VolumeBallon.Location = New System.Drawing.Point(165, 21)
        Me.VolumeBallon.Name = "VolumeBallon"
        Me.VolumeBallon.ReadOnly = True
        Me.VolumeBallon.Size = New System.Drawing.Size(75, 20)
        Me.VolumeBallon.TabIndex = 51
        '
        'HauteurBallon
        '
        Me.HauteurBallon.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HauteurBallon.Location = New System.Drawing.Point(165, 50)
        Me.HauteurBallon.Name = "HauteurBallon"
        Me.HauteurBallon.ReadOnly = True
        Me.HauteurBallon.Size = New System.Drawing.Size(75, 20)
        Me.HauteurBallon.TabIndex = 50
        '
        'EpaisseurIsolantBallon
        '
        Me.EpaisseurIsolantBallon.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EpaisseurIsolantBallon.Location = New System.Drawing.Point(165, 103)
        Me.EpaisseurIsolantBallon.Name = "EpaisseurIsolantBallon"
        Me.EpaisseurIsolantBallon.ReadOnly = True
        Me.EpaisseurIsolantBallon.Size = New System.Drawing.Size(75, 20)
        Me.EpaisseurIsolantBallon.TabIndex = 49
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(43, 106)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 13)
        Me.Label31.TabIndex = 44
        Me.Label31.Text = "Epaisseur isolant (mm) : "
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(92, 53)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 13)
        Me.Label30.TabIndex = 43
        Me.Label30.Text = "Hauteur (m) : "
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(86, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 13)
        Me.Label29.TabIndex = 42
        Me.Label29.Text = "Volume (m3)  : "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label9.Location = New System.Drawing.Point(871, 1044)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(146, 13)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Energie solaire réseau [MWh]"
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
        Me.GroupBox18.Location = New System.Drawing.Point(786, 1293)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(311, 268)
        Me.GroupBox18.TabIndex = 51
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Bilan économique"
        '
        'ECO_InvestHorsAideParm2
        '
        Me.ECO_InvestHorsAideParm2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_InvestHorsAideParm2.Location = New System.Drawing.Point(232, 68)
        Me.ECO_InvestHorsAideParm2.Name = "ECO_InvestHorsAideParm2"
        Me.ECO_InvestHorsAideParm2.ReadOnly = True
        Me.ECO_InvestHorsAideParm2.Size = New System.Drawing.Size(62, 23)
        Me.ECO_InvestHorsAideParm2.TabIndex = 17
        '
        'ECO_AideParTEP
        '
        Me.ECO_AideParTEP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_AideParTEP.Location = New System.Drawing.Point(232, 228)
        Me.ECO_AideParTEP.Name = "ECO_AideParTEP"
        Me.ECO_AideParTEP.ReadOnly = True
        Me.ECO_AideParTEP.Size = New System.Drawing.Size(62, 23)
        Me.ECO_AideParTEP.TabIndex = 16
        '
        'ECO_LCOE
        '
        Me.ECO_LCOE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_LCOE.Location = New System.Drawing.Point(232, 188)
        Me.ECO_LCOE.Name = "ECO_LCOE"
        Me.ECO_LCOE.ReadOnly = True
        Me.ECO_LCOE.Size = New System.Drawing.Size(62, 23)
        Me.ECO_LCOE.TabIndex = 14
        '
        'ECO_InvestAvecAide
        '
        Me.ECO_InvestAvecAide.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_InvestAvecAide.Location = New System.Drawing.Point(232, 148)
        Me.ECO_InvestAvecAide.Name = "ECO_InvestAvecAide"
        Me.ECO_InvestAvecAide.ReadOnly = True
        Me.ECO_InvestAvecAide.Size = New System.Drawing.Size(62, 23)
        Me.ECO_InvestAvecAide.TabIndex = 13
        '
        'ECO_AideTotale
        '
        Me.ECO_AideTotale.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_AideTotale.Location = New System.Drawing.Point(232, 108)
        Me.ECO_AideTotale.Name = "ECO_AideTotale"
        Me.ECO_AideTotale.ReadOnly = True
        Me.ECO_AideTotale.Size = New System.Drawing.Size(62, 23)
        Me.ECO_AideTotale.TabIndex = 12
        '
        'ECO_InvestHorsAide
        '
        Me.ECO_InvestHorsAide.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ECO_InvestHorsAide.Location = New System.Drawing.Point(232, 28)
        Me.ECO_InvestHorsAide.Name = "ECO_InvestHorsAide"
        Me.ECO_InvestHorsAide.ReadOnly = True
        Me.ECO_InvestHorsAide.Size = New System.Drawing.Size(62, 23)
        Me.ECO_InvestHorsAide.TabIndex = 11
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label185.Location = New System.Drawing.Point(6, 232)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(224, 15)
        Me.Label185.TabIndex = 10
        Me.Label185.Text = "Aide/TEP production solaire [€ HT/TEP] :"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label183.Location = New System.Drawing.Point(121, 192)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(109, 15)
        Me.Label183.TabIndex = 8
        Me.Label183.Text = "LCOE [€ HT/MWh] :"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label182.Location = New System.Drawing.Point(85, 152)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(145, 15)
        Me.Label182.TabIndex = 7
        Me.Label182.Text = "Invest. avec aide [k€ HT] :"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label181.Location = New System.Drawing.Point(39, 72)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(191, 15)
        Me.Label181.TabIndex = 6
        Me.Label181.Text = "Invest. hors aide au m² [€ HT/m²] :"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(117, 112)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(113, 15)
        Me.Label54.TabIndex = 5
        Me.Label54.Text = "Aide totale [k€ HT] :"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(85, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(145, 15)
        Me.Label53.TabIndex = 4
        Me.Label53.Text = "Invest. hors aide [k€ HT] :"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.LabelCO2evite)
        Me.GroupBox24.Controls.Add(Me.Label4)
        Me.GroupBox24.Controls.Add(Me.Label12)
        Me.GroupBox24.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox24.Location = New System.Drawing.Point(13, 1502)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(771, 59)
        Me.GroupBox24.TabIndex = 47
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Bilan environnemental"
        '
        'LabelCO2evite
        '
        Me.LabelCO2evite.AutoSize = True
        Me.LabelCO2evite.Location = New System.Drawing.Point(284, 27)
        Me.LabelCO2evite.Name = "LabelCO2evite"
        Me.LabelCO2evite.Size = New System.Drawing.Size(0, 14)
        Me.LabelCO2evite.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(447, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(314, 42)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Les émissions de CO2 évitées sont calculées à partir de l'Energie Solaire Utile, " & _
    "du rendement du générateur d'appoint, et du contenu CO2 relatif à l'arrêté du 8" & _
    " février 2012 relatif au DPE."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(53, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(201, 14)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Emission de CO2 évité (kg CO2/an) : "
        '
        'TableauResultats
        '
        Me.TableauResultats.Controls.Add(Me.Label33)
        Me.TableauResultats.Controls.Add(Me.Label15)
        Me.TableauResultats.Controls.Add(Me.Label71)
        Me.TableauResultats.Controls.Add(Me.Label73)
        Me.TableauResultats.Controls.Add(Me.Label68)
        Me.TableauResultats.Controls.Add(Me.Label65)
        Me.TableauResultats.Controls.Add(Me.Label66)
        Me.TableauResultats.Controls.Add(Me.DataGridResultatsAnnuels)
        Me.TableauResultats.Controls.Add(Me.DataGridResultatsMensuels)
        Me.TableauResultats.Controls.Add(Me.Label91)
        Me.TableauResultats.Controls.Add(Me.Label92)
        Me.TableauResultats.Controls.Add(Me.Label94)
        Me.TableauResultats.Controls.Add(Me.Label96)
        Me.TableauResultats.Controls.Add(Me.Label76)
        Me.TableauResultats.Controls.Add(Me.Label78)
        Me.TableauResultats.Controls.Add(Me.Label80)
        Me.TableauResultats.Controls.Add(Me.Label82)
        Me.TableauResultats.Controls.Add(Me.Label72)
        Me.TableauResultats.Controls.Add(Me.Label74)
        Me.TableauResultats.Controls.Add(Me.Label69)
        Me.TableauResultats.Controls.Add(Me.Label67)
        Me.TableauResultats.Controls.Add(Me.Label70)
        Me.TableauResultats.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableauResultats.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.TableauResultats.Location = New System.Drawing.Point(13, 1026)
        Me.TableauResultats.Name = "TableauResultats"
        Me.TableauResultats.Size = New System.Drawing.Size(771, 476)
        Me.TableauResultats.TabIndex = 46
        Me.TableauResultats.TabStop = False
        Me.TableauResultats.Text = "Bilan énergétique"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(665, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 65)
        Me.Label33.TabIndex = 63
        Me.Label33.Text = "Surchauffe [h]"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(65, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 65)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = "Irradiation [MWh]"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(365, 18)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(100, 62)
        Me.Label71.TabIndex = 61
        Me.Label71.Text = "Energie Appoint 1 [MWh]"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(265, 18)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(100, 65)
        Me.Label73.TabIndex = 60
        Me.Label73.Text = "Energie Solaire Réseau [MWh]"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(565, 18)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(100, 62)
        Me.Label68.TabIndex = 59
        Me.Label68.Text = "Taux de couverture solaire [%]"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(465, 18)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(100, 65)
        Me.Label65.TabIndex = 58
        Me.Label65.Text = "Energie Appoint 2 [MWh]"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(165, 18)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(102, 65)
        Me.Label66.TabIndex = 57
        Me.Label66.Text = "Energie Capteur [MWh]"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.DataGridResultatsAnnuels.Size = New System.Drawing.Size(702, 31)
        Me.DataGridResultatsAnnuels.TabIndex = 55
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn1.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Irradiation"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn2.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Solaire"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn3.HeaderText = "Appoint"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn4.HeaderText = "ECS"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn5.HeaderText = "TauxSatisfaction"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn6.HeaderText = "TauxCouverture"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Energie_Eco
        '
        Me.Energie_Eco.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        Me.Energie_Eco.DefaultCellStyle = DataGridViewCellStyle20
        Me.Energie_Eco.HeaderText = "EnergieSolaireUtile"
        Me.Energie_Eco.Name = "Energie_Eco"
        Me.Energie_Eco.ReadOnly = True
        '
        'DataGridResultatsMensuels
        '
        Me.DataGridResultatsMensuels.AllowUserToAddRows = False
        Me.DataGridResultatsMensuels.AllowUserToDeleteRows = False
        Me.DataGridResultatsMensuels.AllowUserToResizeColumns = False
        Me.DataGridResultatsMensuels.AllowUserToResizeRows = False
        Me.DataGridResultatsMensuels.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridResultatsMensuels.ColumnHeadersVisible = False
        Me.DataGridResultatsMensuels.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.DataGridViewTextBoxColumn8})
        Me.DataGridResultatsMensuels.Location = New System.Drawing.Point(65, 86)
        Me.DataGridResultatsMensuels.Name = "DataGridResultatsMensuels"
        Me.DataGridResultatsMensuels.ReadOnly = True
        Me.DataGridResultatsMensuels.RowHeadersVisible = False
        Me.DataGridResultatsMensuels.RowTemplate.ReadOnly = True
        Me.DataGridResultatsMensuels.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResultatsMensuels.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridResultatsMensuels.Size = New System.Drawing.Size(702, 339)
        Me.DataGridResultatsMensuels.TabIndex = 17
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Black
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column1.FillWeight = 90.0!
        Me.Column1.HeaderText = "Irradiation"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Black
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column2.FillWeight = 90.0!
        Me.Column2.HeaderText = "Solaire"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column3.HeaderText = "Appoint"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column4.HeaderText = "ECS"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column5.HeaderText = "SatisfactionBesoins"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column6.HeaderText = "Taux de couverture"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn8.HeaderText = "EnergieSolaireUtile"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(3, 442)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(34, 15)
        Me.Label91.TabIndex = 51
        Me.Label91.Text = "Total"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(3, 403)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(61, 15)
        Me.Label92.TabIndex = 50
        Me.Label92.Text = "Décembre"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(3, 375)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(62, 15)
        Me.Label94.TabIndex = 47
        Me.Label94.Text = "Novembre"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(3, 347)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(51, 15)
        Me.Label96.TabIndex = 44
        Me.Label96.Text = "Octobre"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(3, 319)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(64, 15)
        Me.Label76.TabIndex = 41
        Me.Label76.Text = "Septembre"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(3, 291)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(32, 15)
        Me.Label78.TabIndex = 38
        Me.Label78.Text = "Aout"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(3, 263)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(40, 15)
        Me.Label80.TabIndex = 35
        Me.Label80.Text = "Juillet"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(3, 235)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(29, 15)
        Me.Label82.TabIndex = 32
        Me.Label82.Text = "Juin"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(3, 207)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(29, 15)
        Me.Label72.TabIndex = 29
        Me.Label72.Text = "Mai"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(3, 179)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(33, 15)
        Me.Label74.TabIndex = 26
        Me.Label74.Text = "Avril"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(3, 151)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(36, 15)
        Me.Label69.TabIndex = 23
        Me.Label69.Text = "Mars"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(3, 123)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(45, 15)
        Me.Label67.TabIndex = 20
        Me.Label67.Text = "Février"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(3, 95)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(46, 15)
        Me.Label70.TabIndex = 14
        Me.Label70.Text = "Janvier"
        '
        'NoyauCalcul
        '
        Me.NoyauCalcul.AutoSize = True
        Me.NoyauCalcul.Location = New System.Drawing.Point(545, 1572)
        Me.NoyauCalcul.Name = "NoyauCalcul"
        Me.NoyauCalcul.Size = New System.Drawing.Size(145, 13)
        Me.NoyauCalcul.TabIndex = 45
        Me.NoyauCalcul.Text = "Affichage du noyau de calcul"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox28)
        Me.GroupBox3.Controls.Add(Me.GroupBox29)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(723, 494)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(356, 395)
        Me.GroupBox3.TabIndex = 54
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Appoints"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.ComboMaintenanceReguliereBois)
        Me.GroupBox28.Controls.Add(Me.ComboMaintenanceAnnuelleBois)
        Me.GroupBox28.Controls.Add(Me.ComboEnergieAppoint1)
        Me.GroupBox28.Controls.Add(Me.Label24)
        Me.GroupBox28.Controls.Add(Me.Label101)
        Me.GroupBox28.Controls.Add(Me.Label20)
        Me.GroupBox28.Controls.Add(Me.Label19)
        Me.GroupBox28.Controls.Add(Me.Efficiency1)
        Me.GroupBox28.Controls.Add(Me.PuissanceMaxBois)
        Me.GroupBox28.Controls.Add(Me.Label21)
        Me.GroupBox28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox28.Location = New System.Drawing.Point(10, 26)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(332, 162)
        Me.GroupBox28.TabIndex = 53
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Appoint 1 "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(21, 136)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(121, 13)
        Me.Label24.TabIndex = 57
        Me.Label24.Text = "Maintenance régulière : "
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(5, 21)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(81, 15)
        Me.Label101.TabIndex = 32
        Me.Label101.Text = "Combustible :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(70, 109)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(121, 13)
        Me.Label20.TabIndex = 52
        Me.Label20.Text = "Maintenance annuelle : "
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(73, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(139, 13)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "Puissance nominale (MW) : "
        '
        'Efficiency1
        '
        Me.Efficiency1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Efficiency1.Location = New System.Drawing.Point(241, 74)
        Me.Efficiency1.Name = "Efficiency1"
        Me.Efficiency1.ReadOnly = True
        Me.Efficiency1.Size = New System.Drawing.Size(77, 20)
        Me.Efficiency1.TabIndex = 51
        '
        'PuissanceMaxBois
        '
        Me.PuissanceMaxBois.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PuissanceMaxBois.Location = New System.Drawing.Point(214, 45)
        Me.PuissanceMaxBois.Name = "PuissanceMaxBois"
        Me.PuissanceMaxBois.ReadOnly = True
        Me.PuissanceMaxBois.Size = New System.Drawing.Size(104, 20)
        Me.PuissanceMaxBois.TabIndex = 49
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(176, 77)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 13)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "rendement :"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.ComboEnergieAppoint2)
        Me.GroupBox29.Controls.Add(Me.ComboMaintenanceReguliereGaz)
        Me.GroupBox29.Controls.Add(Me.ComboMaintenanceAnnuelleGaz)
        Me.GroupBox29.Controls.Add(Me.Label13)
        Me.GroupBox29.Controls.Add(Me.Label16)
        Me.GroupBox29.Controls.Add(Me.Label32)
        Me.GroupBox29.Controls.Add(Me.Label38)
        Me.GroupBox29.Controls.Add(Me.Label18)
        Me.GroupBox29.Controls.Add(Me.Efficiency2)
        Me.GroupBox29.Controls.Add(Me.PuissanceMaxGaz)
        Me.GroupBox29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox29.Location = New System.Drawing.Point(10, 210)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(332, 162)
        Me.GroupBox29.TabIndex = 54
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Appoint 2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(5, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 15)
        Me.Label13.TabIndex = 63
        Me.Label13.Text = "Combustible :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(175, 77)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 13)
        Me.Label16.TabIndex = 63
        Me.Label16.Text = "rendement :"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(21, 136)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(121, 13)
        Me.Label32.TabIndex = 65
        Me.Label32.Text = "Maintenance régulière : "
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(90, 107)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(121, 13)
        Me.Label38.TabIndex = 60
        Me.Label38.Text = "Maintenance annuelle : "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(72, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(139, 13)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "Puissance nominale (MW) : "
        '
        'Efficiency2
        '
        Me.Efficiency2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Efficiency2.Location = New System.Drawing.Point(240, 74)
        Me.Efficiency2.Name = "Efficiency2"
        Me.Efficiency2.ReadOnly = True
        Me.Efficiency2.Size = New System.Drawing.Size(77, 20)
        Me.Efficiency2.TabIndex = 50
        '
        'PuissanceMaxGaz
        '
        Me.PuissanceMaxGaz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PuissanceMaxGaz.Location = New System.Drawing.Point(213, 45)
        Me.PuissanceMaxGaz.Name = "PuissanceMaxGaz"
        Me.PuissanceMaxGaz.ReadOnly = True
        Me.PuissanceMaxGaz.Size = New System.Drawing.Size(104, 20)
        Me.PuissanceMaxGaz.TabIndex = 48
        '
        'ReseauDebJ
        '
        Me.ReseauDebJ.Location = New System.Drawing.Point(69, 23)
        Me.ReseauDebJ.Name = "ReseauDebJ"
        Me.ReseauDebJ.ReadOnly = True
        Me.ReseauDebJ.Size = New System.Drawing.Size(39, 23)
        Me.ReseauDebJ.TabIndex = 2
        '
        'ReseauFinJ
        '
        Me.ReseauFinJ.Location = New System.Drawing.Point(69, 52)
        Me.ReseauFinJ.Name = "ReseauFinJ"
        Me.ReseauFinJ.ReadOnly = True
        Me.ReseauFinJ.Size = New System.Drawing.Size(39, 23)
        Me.ReseauFinJ.TabIndex = 38
        '
        'ReseauFinM
        '
        Me.ReseauFinM.Location = New System.Drawing.Point(114, 52)
        Me.ReseauFinM.Name = "ReseauFinM"
        Me.ReseauFinM.ReadOnly = True
        Me.ReseauFinM.Size = New System.Drawing.Size(77, 23)
        Me.ReseauFinM.TabIndex = 40
        '
        'ReseauDebM
        '
        Me.ReseauDebM.Location = New System.Drawing.Point(114, 23)
        Me.ReseauDebM.Name = "ReseauDebM"
        Me.ReseauDebM.ReadOnly = True
        Me.ReseauDebM.Size = New System.Drawing.Size(77, 23)
        Me.ReseauDebM.TabIndex = 39
        '
        'ComboEnergieAppoint1
        '
        Me.ComboEnergieAppoint1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboEnergieAppoint1.Location = New System.Drawing.Point(88, 18)
        Me.ComboEnergieAppoint1.Name = "ComboEnergieAppoint1"
        Me.ComboEnergieAppoint1.ReadOnly = True
        Me.ComboEnergieAppoint1.Size = New System.Drawing.Size(230, 20)
        Me.ComboEnergieAppoint1.TabIndex = 59
        '
        'ComboMaintenanceAnnuelleBois
        '
        Me.ComboMaintenanceAnnuelleBois.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboMaintenanceAnnuelleBois.Location = New System.Drawing.Point(193, 106)
        Me.ComboMaintenanceAnnuelleBois.Name = "ComboMaintenanceAnnuelleBois"
        Me.ComboMaintenanceAnnuelleBois.ReadOnly = True
        Me.ComboMaintenanceAnnuelleBois.Size = New System.Drawing.Size(125, 20)
        Me.ComboMaintenanceAnnuelleBois.TabIndex = 60
        '
        'ComboMaintenanceReguliereBois
        '
        Me.ComboMaintenanceReguliereBois.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboMaintenanceReguliereBois.Location = New System.Drawing.Point(144, 132)
        Me.ComboMaintenanceReguliereBois.Name = "ComboMaintenanceReguliereBois"
        Me.ComboMaintenanceReguliereBois.ReadOnly = True
        Me.ComboMaintenanceReguliereBois.Size = New System.Drawing.Size(174, 20)
        Me.ComboMaintenanceReguliereBois.TabIndex = 61
        '
        'ComboMaintenanceReguliereGaz
        '
        Me.ComboMaintenanceReguliereGaz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboMaintenanceReguliereGaz.Location = New System.Drawing.Point(144, 133)
        Me.ComboMaintenanceReguliereGaz.Name = "ComboMaintenanceReguliereGaz"
        Me.ComboMaintenanceReguliereGaz.ReadOnly = True
        Me.ComboMaintenanceReguliereGaz.Size = New System.Drawing.Size(173, 20)
        Me.ComboMaintenanceReguliereGaz.TabIndex = 76
        '
        'ComboMaintenanceAnnuelleGaz
        '
        Me.ComboMaintenanceAnnuelleGaz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboMaintenanceAnnuelleGaz.Location = New System.Drawing.Point(213, 104)
        Me.ComboMaintenanceAnnuelleGaz.Name = "ComboMaintenanceAnnuelleGaz"
        Me.ComboMaintenanceAnnuelleGaz.ReadOnly = True
        Me.ComboMaintenanceAnnuelleGaz.Size = New System.Drawing.Size(104, 20)
        Me.ComboMaintenanceAnnuelleGaz.TabIndex = 75
        '
        'ComboEnergieAppoint2
        '
        Me.ComboEnergieAppoint2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboEnergieAppoint2.Location = New System.Drawing.Point(88, 18)
        Me.ComboEnergieAppoint2.Name = "ComboEnergieAppoint2"
        Me.ComboEnergieAppoint2.ReadOnly = True
        Me.ComboEnergieAppoint2.Size = New System.Drawing.Size(229, 20)
        Me.ComboEnergieAppoint2.TabIndex = 77
        '
        'ComboIsolantBallon
        '
        Me.ComboIsolantBallon.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboIsolantBallon.Location = New System.Drawing.Point(95, 78)
        Me.ComboIsolantBallon.Name = "ComboIsolantBallon"
        Me.ComboIsolantBallon.ReadOnly = True
        Me.ComboIsolantBallon.Size = New System.Drawing.Size(145, 20)
        Me.ComboIsolantBallon.TabIndex = 52
        '
        'DescripEnergRes
        '
        Me.DescripEnergRes.Location = New System.Drawing.Point(6, 28)
        Me.DescripEnergRes.Name = "DescripEnergRes"
        Me.DescripEnergRes.ReadOnly = True
        Me.DescripEnergRes.Size = New System.Drawing.Size(195, 23)
        Me.DescripEnergRes.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DescripEnergRes)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 246)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(211, 67)
        Me.GroupBox2.TabIndex = 65
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Méthode description énergétique"
        '
        'ChartEco
        '
        ChartArea2.Name = "ChartArea1"
        Me.ChartEco.ChartAreas.Add(ChartArea2)
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.Name = "Legend1"
        Me.ChartEco.Legends.Add(Legend2)
        Me.ChartEco.Location = New System.Drawing.Point(6, 22)
        Me.ChartEco.Name = "ChartEco"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        DataPoint1.Label = "Investissement centrale solaire"
        DataPoint2.Label = "Investissement stockage"
        DataPoint3.Label = "Subvention centrale solaire"
        DataPoint4.Label = "Subvention stockage"
        Series2.Points.Add(DataPoint1)
        Series2.Points.Add(DataPoint2)
        Series2.Points.Add(DataPoint3)
        Series2.Points.Add(DataPoint4)
        Series2.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Me.ChartEco.Series.Add(Series2)
        Me.ChartEco.Size = New System.Drawing.Size(453, 367)
        Me.ChartEco.TabIndex = 15
        Me.ChartEco.Text = "ChartEco"
        Title1.Name = "Répartition des coûts"
        Me.ChartEco.Titles.Add(Title1)
        '
        'AffichageResultats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1131, 759)
        Me.Controls.Add(Me.Fiche)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1122, 736)
        Me.Name = "AffichageResultats"
        Me.Text = "Fiche de synthèse des Resultats"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_InfoGéné.ResumeLayout(False)
        Me.GroupBox_InfoGéné.PerformLayout()
        Me.GroupBox_DonnéesGéo.ResumeLayout(False)
        Me.GroupBox_DonnéesGéo.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox58.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartCapteur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Fiche.ResumeLayout(False)
        Me.Fiche.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TableauResultats.ResumeLayout(False)
        Me.TableauResultats.PerformLayout()
        CType(Me.DataGridResultatsAnnuels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResultatsMensuels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ChartEco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AnnulerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CouperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrersousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_DonnéesGéo As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_InfoGéné As System.Windows.Forms.GroupBox
    Friend WithEvents Image As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents NouveauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OuvrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonnaliserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechercherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RétablirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SommaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SélectionnertoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableauResultats As System.Windows.Forms.GroupBox
    Friend WithEvents TableauResultats2 As System.Windows.Forms.GroupBox
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ÀproposdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AperçuavantimpressionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Energie_Eco As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
End Class
