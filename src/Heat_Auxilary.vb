Public Class Heat_Auxilary
    Public Property Pmax As Single 'kW
    ''' <summary>
    ''' Kept as Single, so a fractional unit count is accepted.
    ''' </summary>
    Public Property G As Single 'Number of units
    Public Property Eff As Single 'Efficiency
    Public Property CO2 As Single 'Coefficient de rejet de CO2 Kg/kWh
    Public Property MaintAn As String
    Public Property MaintReg As String
    ''' <summary>
    ''' Day and month bounds are strings; parse them before use and handle blank or non-numeric
    ''' text.
    ''' </summary>
    Public Property DebJ As String 'jour de début de maintenance annuelle
    Public Property FinJ As String 'jour de fin de maintenance annuelle
    Public Property DebM As String 'mois de début de maintenance annuelle
    Public Property FinM As String 'mois de fin de maintenance annuelle
    ''' <summary>
    ''' Nothing here derives these values from the string dates above, so update both sets together.
    ''' </summary>
    Public Property MaintAnStart As Single 'Start of the yearly maintenance
    Public Property MaintAnPeriod As Single 'Duration in days of the yearly maintenance period
    Public Property MaintAnOff As Single 'Duration in days of the yearly maintenance period when the collectors are off
    Public Property MaintRegWidth As Single 'Width in days of the regular maintenance period
    Public Property MaintRegPeriod As Single 'Duration in days of the regular maintenance period, during wich the collectors are off
    Public Property MaintRegnPeriod As Single 'indice de la période de maintenance régulière correspondant à la date de fin courante
    Public Property Idappoint As Integer
End Class
