' Reads the weather stations from an XML file in the data directory into the shared Meteos list,
' then lists each station name in StationMeteo in the same order, so item index matches list
' index.
Imports System.Math

Imports System.IO

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

#Region "Propriétés"

#End Region

#Region "Variables privées"

#End Region

#Region "Méthodes privées"

    Private Sub Charge_Station_Meteo()
        ' Clearing first stops a reload from duplicating entries.
        Me.StationMeteo.Items.Clear()
        FileName = Directory_Data & "France.xml"
        If File.Exists(FileName) Then
            Dim XmlFileReader As New StreamReader(FileName)
            Dim xmlSerializer As New Xml.Serialization.XmlSerializer(GetType(List(Of Meteo)))
            Try
                Meteos = xmlSerializer.Deserialize(XmlFileReader)
            Finally
                ' The reader is closed even if deserialization throws.
                XmlFileReader.Close()
            End Try
            For I = 0 To Meteos.Count - 1
                Me.StationMeteo.Items.Add(Meteos.Item(I).Station)
            Next
        Else
            ' A missing file is fatal: End stops the application after the message.
            MessageBox.Show("Le fichier de données météo " & FileName & " n'a pas été trouvé.", _
                                "Erreur d'exécution : Arrêt de l'application")
            End
        End If
    End Sub

#End Region

End Class
