Namespace EwECore

    ''' <summary>
    ''' A food-web model as read from its .eiixml file. Element names tie the XML file to these
    ''' properties; a list missing from the file stays empty.
    ''' </summary>
    <XmlRoot("ewe_model")> _
    Public Class cEwEModel
        <XmlElement("name")> _
        Public Property Name As String = ""
        <XmlElement("group")> _
        Public Property Groups As New List(Of cEwEGroup)
        <XmlElement("fleet")> _
        Public Property Fleets As New List(Of cEwEFleet)
        <XmlElement("ecosim_scenario")> _
        Public Property EcosimScenarios As New List(Of cEcosimScenario)
        <XmlElement("timeseries_dataset")> _
        Public Property TimeSeriesDatasets As New List(Of cTimeSeriesDataset)
    End Class

    Public Enum eGroupType As Integer
        <XmlEnum("producer")> Producer
        <XmlEnum("consumer")> Consumer
        <XmlEnum("detritus")> Detritus
    End Enum

    ''' <summary>
    ''' A group of the food web. A parameter left out of the file is Nothing: missing, to be
    ''' estimated by the mass balance.
    ''' </summary>
    Public Class cEwEGroup
        <XmlElement("name")> _
        Public Property Name As String = ""
        <XmlElement("type")> _
        Public Property GroupType As eGroupType
        ''' <summary>t/km2</summary>
        <XmlElement("biomass")> _
        Public Property Biomass As Double?
        ''' <summary>Production / biomass, per year.</summary>
        <XmlElement("pb")> _
        Public Property PB As Double?
        ''' <summary>Consumption / biomass, per year; consumers only.</summary>
        <XmlElement("qb")> _
        Public Property QB As Double?
        ''' <summary>Ecotrophic efficiency.</summary>
        <XmlElement("ee")> _
        Public Property EE As Double?
        ''' <summary>Shares of the diet; consumers only.</summary>
        <XmlElement("diet")> _
        Public Property Diet As New List(Of cDietShare)
    End Class

    Public Class cDietShare
        <XmlAttribute("prey")> _
        Public Property Prey As String = ""
        <XmlText()> _
        Public Property Share As Double
    End Class

    Public Class cEwEFleet
        <XmlElement("name")> _
        Public Property Name As String = ""
        <XmlElement("catch")> _
        Public Property Catches As New List(Of cCatch)
    End Class

    Public Class cCatch
        <XmlAttribute("group")> _
        Public Property Group As String = ""
        ''' <summary>t/km2/year</summary>
        <XmlText()> _
        Public Property Value As Double
    End Class

    Public Class cEcosimScenario
        <XmlElement("name")> _
        Public Property Name As String = ""
        <XmlElement("years")> _
        Public Property Years As Integer
        ''' <summary>The foraging arena's vulnerability K, above 1.</summary>
        <XmlElement("vulnerability")> _
        Public Property Vulnerability As Double = 2
    End Class

    Public Class cTimeSeriesDataset
        <XmlElement("name")> _
        Public Property Name As String = ""
        <XmlElement("effort")> _
        Public Property Efforts As New List(Of cEffortSeries)
    End Class

    ''' <summary>
    ''' The relative fishing effort of one fleet, one value a year, separated by white space.
    ''' </summary>
    Public Class cEffortSeries
        <XmlAttribute("fleet")> _
        Public Property Fleet As String = ""
        <XmlText()> _
        Public Property Values As String = ""
    End Class

End Namespace
