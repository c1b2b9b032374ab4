' Runs an Ecopath model and, optionally, one of its Ecosim scenarios from settings in an XML run
' file, logging each step to run_log.txt. Main takes the run file from the first argument or the
' default name. With -create it instead writes a sample file through CreateRunFile. RunFromFile
' reads the file into a cRunConfiguration and points a core at an output folder named after the
' model. It then loads, balances, runs and closes in nested steps, where each stage runs only if
' the one before succeeded.
Imports System.IO
Imports System.Xml

Module Module1

    Sub Main()
        ' Element 0 is the executable path, so astrArgs(1) is the first user argument.
        Dim astrArgs As String() = Environment.GetCommandLineArgs()
        Dim strFile As String = "run_config.xml"
        If (astrArgs.Length > 1) Then
            ' Double quote characters are stripped, so a path passed with surrounding quotes is
            ' used without them.
            strFile = astrArgs(1).Replace("""", "")
        End If
        ' "-create" writes the example run_config.xml instead of running.
        If (String.Compare(strFile, "-create", True) = 0) Then
            ' Returning here means writing the sample never starts a run.
            CreateRunFile()
            Return
        End If
        RunFromFile(strFile)
    End Sub

    Public Sub CreateRunFile()
        Dim config As cRunConfiguration = New cRunConfiguration()
        config.ModelFile = "Georgia_Strait.eiixml"
        config.EcosimIndex = 1
        config.EcosimTimeSeriesIndex = 1
        config.RunYears = 15

        ' ToXML declares UTF-16, so the file is written in UTF-16 for RunFromFile to load it.
        Dim f As StreamWriter = New StreamWriter("run_config.xml", False, System.Text.Encoding.Unicode)
        f.WriteLine(cRunConfiguration.ToXML(config))
        f.Flush()
        f.Close()
    End Sub

    Public Sub RunFromFile(ByVal strFile As String)
        ' The log is created fresh in the working directory on every run, replacing any earlier
        ' log.
        Dim output As StreamWriter = New StreamWriter("run_log.txt")
        ' EscapedCodeBase is a file URI, and passing it through Uri gives the executable's local
        ' path for the log.
        Dim uri = New Uri(System.Reflection.Assembly.GetExecutingAssembly().EscapedCodeBase)
        output.WriteLine(uri.LocalPath & " launched")
        output.WriteLine("OS " & OSVersion() & ", .NET " & NETVersion())

        ' Load run config from XML
        Dim config As XmlDocument = New XmlDocument()
        Dim cfg As cRunConfiguration = Nothing
        Try
            config.Load(strFile)
            ' The loaded document is turned back into text through OuterXml for FromXML. Parse
            ' errors from Load reach the Catch, while FromXML signals failure by returning
            ' Nothing, which is checked below.
            cfg = cRunConfiguration.FromXML(config.OuterXml)
            output.WriteLine("Config file " & strFile & " loaded")
        Catch ex As Exception
            output.WriteLine("Config file " & strFile & " failed to load. " & ex.Message)
            output.Close()
            Return
        End Try

        If (cfg Is Nothing) Then
            output.WriteLine("Config file " & strFile & " holds no valid run configuration")
            output.Close()
            Return
        End If

        ' Create a launcher instance
        Dim core As EwECore.cCore = New EwECore.cCore()
        ' Output goes to a folder under the current directory named after the model file, so
        ' Georgia_Strait.eiixml gives ./Georgia_Strait.
        core.OutputPath = Path.Combine(".", EwEUtils.Utilities.cFileUtils.ToValidFileName(Path.GetFileNameWithoutExtension(cfg.ModelFile), False))
        core.Autosave(EwEUtils.Core.eAutosaveTypes.Default) = True
        output.WriteLine("Output path set to " & Path.GetFullPath(core.OutputPath))

        ' Launch
        Dim bSuccess As Boolean
        Dim stats As EwECore.cEcoPathStats = Nothing
        Dim ep As EwECore.cEcoSimModelParameters = Nothing

        Try
            bSuccess = core.LoadModel(cfg.ModelFile)
            If (bSuccess = True) Then
                output.WriteLine("Ecopath model " & core.EwEModel.Name & " loaded")
                bSuccess = core.RunEcoPath
                If (bSuccess = True) Then
                    output.WriteLine("Ecopath model balanced")
                    stats = core.EcopathStats
                    output.WriteLine("Mean TLc:" & stats.MeanTrophicLevelCatch)

                    ' Ecosim
                    If (cfg.EcosimIndex > 0 And cfg.EcosimIndex <= core.nEcosimScenarios) Then
                        bSuccess = core.LoadEcosimScenario(cfg.EcosimIndex)
                        If (bSuccess = True) Then
                            ' An out-of-range time series index is only logged, and Ecosim still
                            ' runs without time series, as happens with the default index 0.
                            If (cfg.EcosimTimeSeriesIndex > 0 And cfg.EcosimTimeSeriesIndex <= core.nTimeSeriesDatasets) Then
                                bSuccess = core.LoadTimeSeries(cfg.EcosimTimeSeriesIndex, False)
                                If (bSuccess) Then
                                    output.WriteLine("Ecosim time series " & CStr(cfg.EcosimTimeSeriesIndex) & " loaded")
                                Else
                                    output.WriteLine("Ecosim time series " & CStr(cfg.EcosimTimeSeriesIndex) & " failed to load")
                                End If
                            Else
                                output.WriteLine("Ecosim time series " & CStr(cfg.EcosimTimeSeriesIndex) & " out of range [1, " & core.nTimeSeriesDatasets & "]")
                            End If

                            ' Change the # of model years
                            ep = core.EcoSimModelParameters
                            ' A RunYears of 0 or less keeps the scenario's own length. Either way
                            ' the log reads years and time steps back from the core after any
                            ' change.
                            If (cfg.RunYears > 0) Then
                                ep.NumberYears = cfg.RunYears
                                output.WriteLine("Ecosim run length set to " & core.nEcosimYears & " years, " & core.nEcosimTimeSteps & " time steps")
                            Else
                                output.WriteLine("Ecosim run length kept at model default " & core.nEcosimYears & " years, " & core.nEcosimTimeSteps & " time steps")
                            End If

                            bSuccess = core.RunEcoSim(Nothing, False)

                            If bSuccess Then
                                output.WriteLine("Ecosim ran successfully")
                            Else
                                output.WriteLine("Ecosim run failed somehow")
                            End If
                            output.WriteLine("Closing Ecosim")
                            ' The scenario is closed whether or not the run succeeded, before the
                            ' model itself is closed.
                            core.CloseEcosimScenario()
                        Else
                            output.WriteLine("Ecosim scenario " & CStr(cfg.EcosimIndex) & " did not load")
                        End If
                    Else
                        output.WriteLine("Ecosim scenario " & CStr(cfg.EcosimIndex) & " out of range [1, " & core.nEcosimScenarios & "]")
                    End If
                Else
                    output.WriteLine("Ecopath model did not balance")
                End If
                ' Reached whenever the model loaded, even if it did not balance.
                output.WriteLine("Closing model")
                core.CloseModel()
            Else
                output.WriteLine("Ecopath model failed to load")
            End If
        Catch ex As Exception
            ' An exception anywhere in the chain lands here, past the close calls, and only its
            ' message is logged.
            output.WriteLine(ex.Message)
        End Try


        output.Flush()
        output.Close()
    End Sub

    ''' <summary>
    ''' Reports the bitness of the operating system, while NETVersion reports that of the running
    ''' process, since a 32-bit process can run on a 64-bit OS.
    ''' </summary>
    Public Function OSVersion() As String
        Return My.Computer.Info.OSFullName & " " & My.Computer.Info.OSVersion & " " & EwEUtils.SystemUtilities.cSystemUtils.IIF(Of String)(EwEUtils.SystemUtilities.cSystemUtils.Is64BitOS(), "64", "32") & " bit"
    End Function

    Public Function NETVersion() As String
        Return Environment.Version.ToString & " " & EwEUtils.SystemUtilities.cSystemUtils.IIF(Of String)(EwEUtils.SystemUtilities.cSystemUtils.Is64BitProcess(), "64", "32") & " bit"
    End Function


End Module
