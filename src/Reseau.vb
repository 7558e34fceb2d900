''' <summary>
''' Holds the settings and results of one network as plain read-write auto-properties with no
''' constructor, methods or validation, so every value stays as the caller last set it. Numeric
''' members are Single and start at 0, and String members start as Nothing. The commented groups
''' cover a reference block, outlet temperature, return temperature and a split by usage made of
''' twelve-value series, most with a separate total. Nothing links related members, so callers must
''' keep choice strings, paired values and totals consistent themselves.
''' </summary>
Public Class Reseau

    ''' <summary>
    ''' Any string is accepted here and in the other choice properties; nothing checks them against
    ''' a fixed set of values.
    ''' </summary>
    Public Property ChoixReseau As String
    Public Property TCH As Single
    Public Property TFR As Single
    Public Property Qreseau As Single
    ''' <summary>
    ''' Stored as given; this class neither opens nor checks the path or name.
    ''' </summary>
    Public Property Fichier As String
    Public Property Site As String

    ' Département
    Public Property Tref As Single
    ''' <summary>
    ''' These four bounds are kept as raw strings with no parsing or range check, so whoever reads
    ''' them must convert and validate.
    ''' </summary>
    Public Property DebJ As String
    Public Property FinJ As String
    Public Property DebM As String
    Public Property FinM As String
    ''' <summary>
    ''' No ordering between start and stop is enforced; both are 0 until set.
    ''' </summary>
    Public Property HeatingStart As Single
    Public Property HeatingStop As Single


    ' Température départ

    Public Property ChoixTdep As String

    ''' <summary>
    ''' The C and non-C members are separate backing fields, and setting one never updates the
    ''' other; the same holds for every such pair below.
    ''' </summary>
    Public Property TdepFixeC As Single
    Public Property TdepFixe As Single

    ''' <summary>
    ''' The two points of this variable setting are stored independently; nothing requires point 1
    ''' to be below point 2.
    ''' </summary>
    Public Property TdepextVar1C As Single
    Public Property TdepextVar2C As Single

    Public Property TdepVar1C As Single
    Public Property TdepVar2C As Single

    Public Property TdepextVar1 As Single
    Public Property TdepextVar2 As Single
    Public Property TdepVar1 As Single
    Public Property TdepVar2 As Single

    ' Température retour

    Public Property ChoixTret As String

    ''' <summary>
    ''' As with the outlet group, each fixed return value and its C counterpart are independent and
    ''' unchecked.
    ''' </summary>
    Public Property QretFixeC As Single
    Public Property QretFixe As Single
    Public Property TretFixeC As Single
    Public Property TretFixe As Single
    Public Property QretVarFixe As Single

    ''' <summary>
    ''' The three-point return setting is not checked for order or spacing between its points.
    ''' </summary>
    Public Property TretextVar1C As Single
    Public Property TretextVar2C As Single
    Public Property TretextVar3C As Single

    Public Property TretVar1C As Single

    Public Property TretVar2C As Single
    Public Property TretVar3C As Single
    Public Property TretextVar1 As Single
    Public Property TretextVar2 As Single
    Public Property TretextVar3 As Single

    Public Property TretVar1 As Single
    Public Property TretVar2 As Single
    Public Property TretVar3 As Single
    Public Property QretVarVarC As Single
    Public Property QretVarVar As Single


    ' Répartition par usage

    Public Property ReseauChoixEnergieProduite As String
    ''' <summary>
    ''' GlobalTotal is stored, not summed: after setting Global1 to 5 with the others at 0,
    ''' GlobalTotal still reads 0 until the caller assigns it.
    ''' </summary>
    Public Property Global1 As Single
    Public Property Global2 As Single
    Public Property Global3 As Single
    Public Property Global4 As Single
    Public Property Global5 As Single
    Public Property Global6 As Single
    Public Property Global7 As Single
    Public Property Global8 As Single
    Public Property Global9 As Single
    Public Property Global10 As Single
    Public Property Global11 As Single
    Public Property Global12 As Single
    Public Property GlobalTotal As Single
    Public Property Chauffage1 As Single
    Public Property Chauffage2 As Single
    Public Property Chauffage3 As Single
    Public Property Chauffage4 As Single
    Public Property Chauffage5 As Single
    Public Property Chauffage6 As Single
    Public Property Chauffage7 As Single
    Public Property Chauffage8 As Single
    Public Property Chauffage9 As Single
    Public Property Chauffage10 As Single
    Public Property Chauffage11 As Single
    Public Property Chauffage12 As Single
    Public Property ChauffageTotal As Single
    Public Property ECS1 As Single
    Public Property ECS2 As Single
    Public Property ECS3 As Single
    Public Property ECS4 As Single
    Public Property ECS5 As Single
    Public Property ECS6 As Single
    Public Property ECS7 As Single
    Public Property ECS8 As Single
    Public Property ECS9 As Single
    Public Property ECS10 As Single
    Public Property ECS11 As Single
    Public Property ECS12 As Single
    Public Property ECSTotal As Single
    Public Property UsageFixe1 As Single
    Public Property UsageFixe2 As Single
    Public Property UsageFixe3 As Single
    Public Property UsageFixe4 As Single
    Public Property UsageFixe5 As Single
    Public Property UsageFixe6 As Single
    Public Property UsageFixe7 As Single
    Public Property UsageFixe8 As Single
    Public Property UsageFixe9 As Single
    Public Property UsageFixe10 As Single
    Public Property UsageFixe11 As Single
    Public Property UsageFixe12 As Single
    Public Property UsageFixeTotal As Single
    Public Property Pertes1 As Single
    Public Property Pertes2 As Single
    Public Property Pertes3 As Single
    Public Property Pertes4 As Single
    Public Property Pertes5 As Single
    Public Property Pertes6 As Single
    Public Property Pertes7 As Single
    Public Property Pertes8 As Single
    Public Property Pertes9 As Single
    Public Property Pertes10 As Single
    Public Property Pertes11 As Single
    Public Property Pertes12 As Single
    Public Property PertesTotal As Single
    ''' <summary>
    ''' Total1 to Total12 are not derived from the Chauffage, ECS, UsageFixe or Pertes series; the
    ''' caller fills them.
    ''' </summary>
    Public Property Total1 As Single
    Public Property Total2 As Single
    Public Property Total3 As Single
    Public Property Total4 As Single
    Public Property Total5 As Single
    Public Property Total6 As Single
    Public Property Total7 As Single
    Public Property Total8 As Single
    Public Property Total9 As Single
    Public Property Total10 As Single
    Public Property Total11 As Single
    Public Property Total12 As Single
    Public Property TotalTotal As Single
    ''' <summary>
    ''' Unlike the series around them, these two are single values with no numbered members.
    ''' </summary>
    Public Property GlobalPertes As Single
    Public Property GlobalTECS As Single
    ''' <summary>
    ''' This twelve-value series has no total member, so any sum must be computed where it is used.
    ''' </summary>
    Public Property GlobalUsageFixe1 As Single
    Public Property GlobalUsageFixe2 As Single
    Public Property GlobalUsageFixe3 As Single
    Public Property GlobalUsageFixe4 As Single
    Public Property GlobalUsageFixe5 As Single
    Public Property GlobalUsageFixe6 As Single
    Public Property GlobalUsageFixe7 As Single
    Public Property GlobalUsageFixe8 As Single
    Public Property GlobalUsageFixe9 As Single
    Public Property GlobalUsageFixe10 As Single
    Public Property GlobalUsageFixe11 As Single
    Public Property GlobalUsageFixe12 As Single

End Class
