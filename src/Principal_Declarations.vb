' Principal is the main form: it holds the shared project, result and progress objects, the lists
' of capteurs, isolants, météos and appoints, and fixed-size string tables, and it releases its
' designer components when disposed.
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    Public Project As New Project
    Public Resultat As New Resultat
    Public ProjectResultat As New ProjectResultat
    Public Avancement As New Avancement

    Public Capteurs As New List(Of Capteur)
    Public Isolants As New List(Of Isolant)
    Public Meteos As New List(Of Meteo)
    Public Appoints As New List(Of Appoint)

    ''' <summary>
    ''' VB array bounds are inclusive, so this table has 101 rows and 14 columns.
    ''' </summary>
    Private Resultats(100, 13) As String
    ''' <summary>
    ''' This holds 8771 rows by 14 columns, and TableauBesoin below has the same shape.
    ''' </summary>
    Private TableauMeteo(8770, 13) As String
    Private TableauBesoin(8770, 13) As String
    ''' <summary>
    ''' The 14 entries match the column count of Resultats.
    ''' </summary>
    Private EnteteResultats(13) As String
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally, the base disposal still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form

End Class
