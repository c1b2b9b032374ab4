''' <summary>
''' The small models, files and folders that the tests run on.
''' </summary>
Module TestModels

    ''' <summary>
    ''' Four groups; the biomasses of Zooplankton and Herring are left out. Balanced by hand:
    ''' Herring B = 0.6 / (2 * 0.5) = 0.6, Zooplankton B = 0.6 * 10 / (20 * 0.9) = 1/3,
    ''' Phytoplankton EE = 1/3 * 80 * 0.9 / (20 * 50) = 0.024; trophic levels 1, 2, 3, 1.
    ''' </summary>
    Function TinyBay() As XElement
        Return _
            <ewe_model>
                <name>Tiny Bay</name>
                <group><name>Phytoplankton</name><type>producer</type><biomass>20</biomass><pb>50</pb></group>
                <group><name>Zooplankton</name><type>consumer</type><pb>20</pb><qb>80</qb><ee>0.9</ee>
                    <diet prey="Phytoplankton">0.9</diet><diet prey="Detritus">0.1</diet></group>
                <group><name>Herring</name><type>consumer</type><pb>2</pb><qb>10</qb><ee>0.5</ee>
                    <diet prey="Zooplankton">1</diet></group>
                <group><name>Detritus</name><type>detritus</type><biomass>100</biomass></group>
                <fleet><name>Seine</name><catch group="Herring">0.6</catch></fleet>
                <ecosim_scenario><name>Base</name><years>20</years><vulnerability>2</vulnerability></ecosim_scenario>
                <timeseries_dataset><name>Seine effort</name><effort fleet="Seine">1 2</effort></timeseries_dataset>
            </ewe_model>
    End Function

    ''' <summary>Sets (or with Nothing removes) one parameter of a group.</summary>
    Function WithGroupValue(ByVal xModel As XElement, ByVal strGroup As String, ByVal strElement As String, ByVal strValue As String) As XElement
        xModel.<group>.First(Function(x) x.<name>.Value = strGroup).SetElementValue(strElement, strValue)
        Return xModel
    End Function

    Function NewFolder() As String
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "ewe_tests_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Return strFolder
    End Function

    ''' <summary>Writes the model to a new folder and returns a core with that model loaded.</summary>
    Function LoadedCore(ByVal xModel As XElement) As cCore
        Dim strFolder As String = NewFolder()
        Dim core As New cCore() With {.OutputPath = Path.Combine(strFolder, "out")}
        core.Autosave(EwEUtils.Core.eAutosaveTypes.Default) = True
        xModel.Save(Path.Combine(strFolder, "model.eiixml"))
        Assert.True(core.LoadModel(Path.Combine(strFolder, "model.eiixml")))
        Return core
    End Function

    ''' <summary>The rows of a results file, by their first column, as numbers (NaN where empty).</summary>
    Function ReadCsv(ByVal strFile As String) As Dictionary(Of String, Double())
        Return File.ReadAllLines(strFile).Skip(1).Select(Function(l) l.Split(","c)).ToDictionary(
            Function(a) a(0), Function(a) a.Skip(1).Select(Function(s) If(s = "", Double.NaN, Double.Parse(s, CultureInfo.InvariantCulture))).ToArray())
    End Function

    ''' <summary>Runs the built program under mono in strFolder and waits for it.</summary>
    Sub RunProgram(ByVal strFolder As String, ByVal strArgument As String)
        Dim strExe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EwECmdV3.exe")
        Dim info As New ProcessStartInfo("mono", """" & strExe & """ " & strArgument) With {
            .WorkingDirectory = strFolder, .UseShellExecute = False, .RedirectStandardError = True}
        Using p As Process = Process.Start(info)
            p.StandardError.ReadToEnd()
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub

End Module

''' <summary>Compares numbers to 9 decimals.</summary>
Public Class cTolerance
    Implements IEqualityComparer(Of Double)
    Public Overloads Function Equals(x As Double, y As Double) As Boolean Implements IEqualityComparer(Of Double).Equals
        Return Math.Abs(x - y) < 0.000000001
    End Function
    Public Overloads Function GetHashCode(d As Double) As Integer Implements IEqualityComparer(Of Double).GetHashCode
        Return 0
    End Function
End Class
