' Holds the settings of one run and converts them to and from XML with XmlSerializer, using the
' element names from the attributes under an ewe_run_config root. Elements absent from the XML
' keep their property initializers, so a file without run_years runs 50 years.
Imports System.Xml.Serialization
Imports System.IO
Imports System.Xml

<XmlRoot("ewe_run_config")> _
Public Class cRunConfiguration
    <XmlElement("model_file")> _
    Public Property ModelFile As String = ""
    <XmlElement("ecosim_scenario_index")> _
    Public Property EcosimIndex As Integer = 0
    <XmlElement("ecosim_timeseries_index")> _
    Public Property EcosimTimeSeriesIndex As Integer = 0
    <XmlElement("ecospace_scenario_index")> _
    Public Property EcospaceIndex As Integer = 0
    <XmlElement("run_years")> _
    Public Property RunYears As Integer = 50

    Public Shared Function FromXML(ByVal strXML As String) As cRunConfiguration
        Dim r As StringReader
        Dim s As XmlSerializer

        ' Empty or blank text returns Nothing without calling the serializer.
        If String.IsNullOrWhiteSpace(strXML) Then
            Return Nothing
        End If

        r = New StringReader(strXML)

        s = New XmlSerializer(GetType(cRunConfiguration))
        FromXML = Nothing
        Try
            ' Malformed XML is logged and Nothing is returned instead of an exception.
            FromXML = CType(s.Deserialize(r), cRunConfiguration)
        Catch ex As Exception
            EwEUtils.Core.cLog.Write(ex, "cRunConfiguration.FromXML")
        End Try

    End Function

    Public Shared Function ToXML(ByVal data As cRunConfiguration) As String
        Dim out As XmlSerializer
        Dim w As StringWriter = New StringWriter()
        Dim writer As XmlWriter = XmlWriter.Create(w)
        out = New XmlSerializer(GetType(cRunConfiguration))
        out.Serialize(writer, data)
        Return w.ToString
    End Function

End Class
