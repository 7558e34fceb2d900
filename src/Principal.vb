' Declares the fields of a Windows Forms window: menu items, tab pages, group boxes, labels, text
' boxes, combo boxes, pictures, a web browser, file dialogs and several DataVisualization charts,
' followed by plain fields for file names, directories, counters, change flags and imported
' weather figures. Every field is shared by all methods of the form instance, and the Public ones
' can also be read and overwritten by any code holding that instance. Each control field stays
' Nothing until something assigns it, so event handlers and other members must not touch a control
' before then.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any code in the same assembly reach the control. A method can then
    ''' bind to its events through a Handles clause, and handlers stay attached when the field is
    ''' given a new control.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauProjetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FermerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AfficherLaideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AProposDe_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauProjetToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OuvrirUnProjetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SauvegarderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SauvergarderSousToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The field has the same name as its type, so inside this class the bare name OpenFileDialog
    ''' means this instance. That is why the type is written fully qualified here.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents FermerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The tab pages and their contents are only declared here. They show nothing until they are
    ''' created and added to the tab controls declared further down.
    ''' </summary>
    Friend WithEvents TabPage_Resultats As System.Windows.Forms.TabPage
    Friend WithEvents TableauResultats As System.Windows.Forms.GroupBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The chart fields use System.Windows.Forms.DataVisualization.Charting, so the project must
    ''' reference that assembly or these declarations will not resolve.
    ''' </summary>
    Friend WithEvents ChartCapteur As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartTCS As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage_Config As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage_InfoGéné As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox_DonnéesGéo As System.Windows.Forms.GroupBox
    Friend WithEvents StationMeteo As System.Windows.Forms.ComboBox
    Friend WithEvents RechercheWeb_picto As System.Windows.Forms.PictureBox
    Friend WithEvents Ville As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_InfoGéné As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A member named DateTime takes precedence over the imported System.DateTime inside this
    ''' class. Code here that needs the date type should write System.DateTime or Date, or the bare
    ''' name may bind to this picker.
    ''' </summary>
    Friend WithEvents DateTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Adresse2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Adresse1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Infogen As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Named like its type, as with OpenFileDialog above, so SaveFileDialog in this class refers to
    ''' this field rather than the type.
    ''' </summary>
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents NomProjet As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MaitreOuvrage As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents EtudeRealiseePar As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents SEntreeUnitaire As System.Windows.Forms.TextBox
    Friend WithEvents Eta0 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents a2 As System.Windows.Forms.TextBox
    Friend WithEvents a1 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ComboNomCapteur As System.Windows.Forms.ComboBox
    Friend WithEvents ECO_AugmPrixMO As System.Windows.Forms.TextBox
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents GroupBox51 As System.Windows.Forms.GroupBox
    Friend WithEvents ECO_FraisGestionAssu As System.Windows.Forms.TextBox
    Friend WithEvents ECO_LocTerrain As System.Windows.Forms.TextBox
    Friend WithEvents ECO_EntretienRenouv As System.Windows.Forms.TextBox
    Friend WithEvents ECO_ConsoElec As System.Windows.Forms.TextBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
    Friend WithEvents ECO_TauxAideStockage As System.Windows.Forms.TextBox
    Friend WithEvents ECO_DureeAnalyseEco As System.Windows.Forms.TextBox
    Friend WithEvents ECO_TauxEmprunt As System.Windows.Forms.TextBox
    Friend WithEvents ECO_FondPropre As System.Windows.Forms.TextBox
    Friend WithEvents ECO_TauxAideCentraleSolaire As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ECO_CoutStockageUnitaire As System.Windows.Forms.TextBox
    Friend WithEvents ECO_CoutSolaireUnitaire As System.Windows.Forms.TextBox
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ECO_InvestHorsAideParm2 As System.Windows.Forms.TextBox
    Friend WithEvents ECO_AideParTEP As System.Windows.Forms.TextBox
    Friend WithEvents ECO_LCOE As System.Windows.Forms.TextBox
    Friend WithEvents ECO_InvestAvecAide As System.Windows.Forms.TextBox
    Friend WithEvents ECO_AideTotale As System.Windows.Forms.TextBox
    Friend WithEvents ECO_InvestHorsAide As System.Windows.Forms.TextBox
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox54 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    Friend WithEvents ChartEco As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Chart_BilansMensuels As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox60 As System.Windows.Forms.GroupBox
    Friend WithEvents Chart_ProfilDeCharge As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GroupBox61 As System.Windows.Forms.GroupBox
    Friend WithEvents Chart_Monotone As System.Windows.Forms.DataVisualization.Charting.Chart
    ''' <summary>
    ''' Grid columns declared WithEvents. Events raised by a column can be handled here, but a
    ''' column only has an effect once it is added to a grid's Columns collection.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox62 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The last control field. Everything from here down is ordinary state rather than controls.
    ''' </summary>
    Friend WithEvents Button_SelectionnerFichierBesoin As System.Windows.Forms.Button

    'Matériels

    Dim FileName As String
    ''' <summary>
    ''' Dim at class level makes these Private fields. They start as Nothing, so code that reads
    ''' them before assignment gets Nothing, not text.
    ''' </summary>
    Dim FileName_Input As String
    Dim FileName_Output As String
    Dim FileName_tmp As String

    ''' <summary>
    ''' Public fields, so callers outside the form can set paths before methods of the form use
    ''' them. Nothing here checks that the values are valid paths.
    ''' </summary>
    Public FileNameProject As String
    Public FileNameMeteo As String
    Public ReadFileNameBesoin As String
    Public WriteFileNameBesoin As String
    ''' <summary>
    ''' The directory fields have no trailing separator of their own. Code that builds file paths
    ''' from them decides how they are joined.
    ''' </summary>
    Public Directory_Data As String
    Public Directory_Etudes As String
    Public Directory_Calcul As String
    Public Directory_Images As String

    ''' <summary>
    ''' String arrays start as Nothing. Reading Length or indexing before an array is assigned, for
    ''' example by a Split result, raises NullReferenceException.
    ''' </summary>
    Dim substrings_theta() As String
    Dim substrings_K() As String
    Dim MessageMeteo As String
    ''' <summary>
    ''' Integer counters start at 0. A loop written as For i = 0 To NbLigneMeteo - 1 runs zero times
    ''' until the count is set, for example 0 To -1.
    ''' </summary>
    Dim NbLigneMeteo As Integer
    Dim NbColonneMeteo As Integer
    Dim NbLigneBesoin As Integer
    Dim NbColonneBesoin As Integer

    ''' <summary>
    ''' Like the counters above, these pairs start at 0 and hold whatever the form's methods last
    ''' stored. Nothing ties a count to the real size of any collection.
    ''' </summary>
    Dim NbreStation As Integer
    Dim NbreDataStation As Integer

    Dim NbreCapteur As Integer
    Dim NbreDataCapteur As Integer

    Dim NbreBallon As Integer
    Dim NbreDataBallon As Integer

    Dim NbreResultats As Integer
    Dim NbreDataResultats As Integer

    Dim Message As String
    ''' <summary>
    ''' Boolean flags start False, so a change counts as pending only after some method sets its
    ''' flag to True. Clearing the flag is left to the code that acts on it.
    ''' </summary>
    Dim ChangeEtude As Boolean
    Dim UpDate_Onglet_Info As Boolean
    Dim ChangeBallon As Boolean
    Dim ChangeCapteur As Boolean
    ' Capteur shown in the boxes: its edits are saved there even after the combo has moved on.
    Dim IndexCapteurAffiche As Integer

    ''' <summary>
    ''' Holds the last dialog outcome. Its default of 0 is DialogResult.None, so a check against OK
    ''' or Yes fails until a dialog result is stored.
    ''' </summary>
    Dim Result As DialogResult
    Dim Page As Integer ' 0 = cas N / 1 = cas N+1 lors de la création des études

    Dim ErreurSaisie As String 'Message reprenant les eventuelles erreurs lors du remplissage du formulaire "Nouvelle étude"
    ''' <summary>
    ''' Public and unvalidated, like the path fields above. Any holder of the form may set it.
    ''' </summary>
    Public NoyauCalcul As String

    'Importation meteo
    Dim FichierMeteo_Nom As String 'nom du fichier meteo selectionne par l'utilisateur
    ''' <summary>
    ''' Single keeps about seven significant digits. A latitude such as 45.123456 survives, but long
    ''' sums of irradiation lose low-order digits.
    ''' </summary>
    Dim FichierMeteo_Latitude As Single 'Latitude du lieu de stockage
    Dim FichierMeteo_TempExtMoy As Single 'Temp moyenne Exterieur sur 1 an
    Dim FichierMeteo_IrradGlobTot As Single 'Irradiation Globale Totale reçue par les capteurs sur le site

    ''' <summary>
    ''' Two strings and four Single values start empty, either as Nothing or 0. Code that reads them
    ''' must run after whatever assigns them.
    ''' </summary>
    Dim DebMois As String
    Dim FinMois As String
    ''' <summary>
    ''' Single fields start at 0. Dividing by one of them before it is set gives Infinity or NaN
    ''' rather than an exception, because floating-point division does not throw.
    ''' </summary>
    Dim DebNb As Single
    Dim FinNb As Single
    Dim DebJourparMois As Single
    Dim FinJourparMois As Single
End Class
