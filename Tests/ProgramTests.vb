''' <summary>
''' The program as a user runs it: the built EwECmdV3.exe under mono, in a folder of its own.
''' </summary>
Public Class ProgramTests

    ''' <summary>
    ''' Writes the model and a run configuration into a fresh folder and runs the program with the
    ''' configuration's file name. It then checks the log and two result files, which sit in a
    ''' subfolder named after the model.
    ''' </summary>
    <Fact>
    Public Sub RunsConfiguredModelEndToEnd()
        Dim strFolder As String = NewFolder()
        ' Saved under the name that model_file gives, in the folder RunProgram uses as the working
        ' directory.
        TinyBay().Save(Path.Combine(strFolder, "Tiny Bay.eiixml"))
        Dim xConfig As XElement =
            <ewe_run_config>
                <model_file>Tiny Bay.eiixml</model_file>
                <ecosim_scenario_index>1</ecosim_scenario_index>
                <ecosim_timeseries_index>1</ecosim_timeseries_index>
                <run_years>2</run_years>
            </ewe_run_config>
        xConfig.Save(Path.Combine(strFolder, "run.xml"))

        RunProgram(strFolder, "run.xml")

        Dim astrLog As String() = File.ReadAllLines(Path.Combine(strFolder, "run_log.txt"))
        For Each strLine As String In {"Ecopath model Tiny Bay loaded", "Ecopath model balanced", "Mean TLc:3",
                                       "Ecosim time series 1 loaded", "Ecosim run length set to 2 years, 24 time steps",
                                       "Ecosim ran successfully", "Closing Ecosim", "Closing model"}
            ' Assert.Contains matches whole elements, so each expected text must be an entire log
            ' line.
            Assert.Contains(strLine, astrLog)
        Next

        ' Columns: trophic_level, biomass, pb, qb, ee.
        Dim dctEcopath = ReadCsv(Path.Combine(strFolder, "Tiny Bay", "ecopath_basic_estimates.csv"))
        ' Index 4 is EE, checked to 12 decimals against the hand-balanced 0.024.
        Assert.Equal(0.024, dctEcopath("Phytoplankton")(4), 12)
        Assert.Equal({2, 1 / 3}, dctEcopath("Zooplankton").Take(2), New cTolerance())
        Assert.Equal({3, 0.6}, dctEcopath("Herring").Take(2), New cTolerance())
        ' The producer has no QB, and ReadCsv turns that empty cell into NaN.
        Assert.True(Double.IsNaN(dctEcopath("Phytoplankton")(3)))

        ' Effort 1 in the first year keeps the base; effort 2 from step 13 raises Herring's
        ' loss rate to F 2 + M 1 = 3 against a production of 1.2.
        Dim dctEcosim = ReadCsv(Path.Combine(strFolder, "Tiny Bay", "ecosim_biomass.csv"))
        ' 2 years of 12 steps give one row per time step.
        Assert.Equal(24, dctEcosim.Count)
        Assert.Equal({20, 1 / 3, 0.6}, dctEcosim("12"), New cTolerance())
        ' Herring tends towards 1.2 / 3 = 0.4 from 0.6, so a gap of 0.2 decays at rate 3 over 1/12
        ' year: about 0.5558.
        Assert.Equal({20, 1 / 3, 0.4 + 0.2 * Math.Exp(-3 / 12)}, dctEcosim("13"), New cTolerance())
    End Sub

    <Fact>
    Public Sub CreateWritesExampleConfiguration()
        Dim strFolder As String = NewFolder()

        ' -CREATE only writes the example file, and step 56 checks that no run was logged.
        RunProgram(strFolder, "-CREATE")

        ' Read as RunFromFile reads it.
        Dim doc As New Xml.XmlDocument()
        doc.Load(Path.Combine(strFolder, "run_config.xml"))
        Dim cfg As cRunConfiguration = cRunConfiguration.FromXML(doc.OuterXml)
        Assert.Equal("Georgia_Strait.eiixml", cfg.ModelFile)
        Assert.Equal({1, 1, 15}, {cfg.EcosimIndex, cfg.EcosimTimeSeriesIndex, cfg.RunYears})
        Assert.False(File.Exists(Path.Combine(strFolder, "run_log.txt")))
    End Sub

    <Fact>
    Public Sub FromXmlRefusesBadInputAndKeepsDefaults()
        ' Blank text and a foreign root both give Nothing instead of throwing.
        Assert.Null(cRunConfiguration.FromXML(" "))
        Assert.Null(cRunConfiguration.FromXML("<other_root/>"))

        Dim cfg As cRunConfiguration = cRunConfiguration.FromXML("<ewe_run_config><model_file>a.eiixml</model_file></ewe_run_config>")
        Assert.Equal("a.eiixml", cfg.ModelFile)
        ' Missing elements keep the defaults: indices 0 and 50 run years.
        Assert.Equal({0, 0, 50}, {cfg.EcosimIndex, cfg.EcosimTimeSeriesIndex, cfg.RunYears})
    End Sub

End Class
