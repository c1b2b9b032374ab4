''' <summary>
''' The rules that the runs rest on, through cCore as the program calls it.
''' </summary>
Public Class CoreTests

    ''' <summary>Runs action and returns what the core logged meanwhile.</summary>
    Private Shared Function Logged(ByVal action As Action) As String
        ' cLog writes to standard error, so swapping Console.Error captures its messages; the
        ' Finally restores it even when an assertion inside action throws.
        Dim errOriginal As TextWriter = Console.Error
        Dim swError As New StringWriter()
        Console.SetError(swError)
        Try
            action()
        Finally
            Console.SetError(errOriginal)
        End Try
        Return swError.ToString()
    End Function

    <Fact>
    Public Sub EcopathSolvesCoupledBiomassesTrophicLevelsAndCatchLevel()
        ' Zooplankton also eats Herring, and a second catch takes Phytoplankton. With both B unknown:
        ' Herring 2 * 0.5 * B_H = 80 * 0.01 * B_Z + 0.6 and Zooplankton 20 * 0.9 * B_Z = 10 * B_H give
        ' B_H = 1.08, B_Z = 0.6; TL_Z = 1 + 0.89 + 0.1 + 0.01 * TL_H with TL_H = 1 + TL_Z gives TL_Z = 2 / 0.99.
        Dim xModel As XElement = TinyBay()
        Dim xZoo As XElement = xModel.<group>(1)
        xZoo.<diet>(0).Value = "0.89"
        xZoo.Add(<diet prey="Herring">0.01</diet>)
        xModel.<fleet>(0).Add(<catch group="Phytoplankton">1</catch>)
        Dim core As cCore = LoadedCore(xModel)

        Assert.True(core.RunEcoPath())

        Dim dTLHerring As Double = 1 + 2 / 0.99
        Dim dct = ReadCsv(Path.Combine(core.OutputPath, "ecopath_basic_estimates.csv"))
        ' The CSV row after the name is trophic_level, biomass, pb, qb, ee, so Take(2) compares
        ' the trophic level and biomass, and index 4 below is EE.
        Assert.Equal({2 / 0.99, 0.6}, dct("Zooplankton").Take(2), New cTolerance())
        Assert.Equal({dTLHerring, 1.08}, dct("Herring").Take(2), New cTolerance())
        ' Phytoplankton's EE is Zooplankton's predation plus the new catch of 1, over its own B 20
        ' times PB 50.
        Assert.Equal((0.6 * 80 * 0.89 + 1) / (20 * 50), dct("Phytoplankton")(4), 9)
        ' The total catch is 1.6, Herring's 0.6 plus Phytoplankton's 1; each is weighted by its
        ' trophic level, with producers at 1.
        Assert.Equal((0.6 * dTLHerring + 1 * 1) / 1.6, core.EcopathStats.MeanTrophicLevelCatch, 9)
    End Sub

    <Fact>
    Public Sub EcopathAcceptsAnEEOfOneThatRoundsAboveIt()
        ' A catch of 2.1 takes all of Herring's production, 0.7 * 3: its EE is 1, a hair above in Double.
        Dim xModel As XElement = WithGroupValue(WithGroupValue(WithGroupValue(TinyBay(), "Herring", "biomass", "0.7"), "Herring", "pb", "3"), "Herring", "ee", Nothing)
        ' Herring's catch of 2.1 equals B 0.7 times PB 3, so the estimated EE lands on 1 within
        ' the bounds' allowance.
        xModel.<fleet>.<catch>(0).Value = "2.1"

        Assert.True(LoadedCore(xModel).RunEcoPath())
    End Sub

    ''' <summary>
    ''' These cases give a Phytoplankton EE above 1, two missing values, a missing Q/B, a zero
    ''' diagonal that Solve cannot pivot on, and a negative estimated biomass.
    ''' </summary>
    <Theory>
    <InlineData("Phytoplankton", "biomass", "0.01", "EE of group Phytoplankton")>
    <InlineData("Herring", "ee", Nothing, "Group Herring must leave out exactly one")>
    <InlineData("Zooplankton", "qb", Nothing, "Zooplankton needs a Q/B")>
    <InlineData("Herring", "ee", "0", "group Herring have no unique solution")>
    <InlineData("Zooplankton", "ee", "-0.9", "biomass of group Zooplankton")>
    Public Sub EcopathRefusesModelsThatDoNotBalance(ByVal strGroup As String, ByVal strElement As String, ByVal strValue As String, ByVal strMessage As String)
        Dim core As cCore = LoadedCore(WithGroupValue(TinyBay(), strGroup, strElement, strValue))

        ' RunEcoPath clears the statistics before it checks anything, so a failed balance also
        ' makes LoadEcosimScenario refuse.
        Assert.Contains(strMessage, Logged(Sub() Assert.False(core.RunEcoPath())))
        Assert.False(core.LoadEcosimScenario(1))
    End Sub

    <Fact>
    Public Sub LoadModelRefusesMissingFilesAndUnknownGroups()
        Dim core As New cCore()
        ' An unreadable file raises inside the Try and comes back as False with a logged message.
        Assert.False(core.LoadModel(Path.Combine(NewFolder(), "none.eiixml")))

        Dim xModel As XElement = TinyBay()
        xModel.<fleet>.<catch>(0).SetAttributeValue("group", "Cod")
        Dim strFile As String = Path.Combine(NewFolder(), "cod.eiixml")
        xModel.Save(strFile)
        Assert.Contains("Cod", Logged(Sub() Assert.False(core.LoadModel(strFile))))
        ' The model is kept only after every diet and catch name resolves, so a refused file
        ' leaves nothing loaded.
        Assert.Null(core.EwEModel)
    End Sub

    <Fact>
    Public Sub EcosimWithoutSeriesStaysAtBase()
        Dim core As cCore = LoadedCore(TinyBay())
        Assert.True(core.RunEcoPath())
        Assert.True(core.LoadEcosimScenario(1))
        ' The scenario's 20 years give 240 monthly steps; the 2 set next shorten the run to 24.
        Assert.Equal(240, core.nEcosimTimeSteps)
        core.EcoSimModelParameters.NumberYears = 2
        Dim lstSteps As New List(Of Integer)

        ' At the base biomasses every ratio to the balance is 1, so consumption and losses match
        ' production and the biomasses stay put.
        Assert.True(core.RunEcoSim(AddressOf lstSteps.Add, True))

        Assert.Equal(Enumerable.Range(1, 24), lstSteps)
        Dim dct = ReadCsv(Path.Combine(core.OutputPath, "ecosim_biomass.csv"))
        Assert.Equal({20, 1 / 3, 0.6}, dct("24"), New cTolerance())
    End Sub

    <Fact>
    Public Sub EffortSeriesLowersFishedGroupPastItsEnd()
        Dim xModel As XElement = TinyBay()
        ' A one-value series doubles the effort in year 1, and Math.Min keeps that last value for
        ' every later year.
        xModel.<timeseries_dataset>.<effort>(0).Value = "2"
        Dim core As cCore = LoadedCore(xModel)
        Assert.True(core.RunEcoPath())
        Assert.True(core.LoadEcosimScenario(1))
        core.EcoSimModelParameters.NumberYears = 3
        Assert.True(core.LoadTimeSeries(1, False))

        Assert.True(core.RunEcoSim(Nothing, True))

        ' Herring: loss rate F 2 + M 1 = 3 against a production of 1.2 from the first step on.
        Dim dct = ReadCsv(Path.Combine(core.OutputPath, "ecosim_biomass.csv"))
        ' Starting from 0.6, the step moves toward the equilibrium 1.2 / 3 = 0.4 by exp(-3 / 12).
        Assert.Equal(0.4 + 0.2 * Math.Exp(-3 / 12), dct("1")(2), 9)
        ' Past the series' end its last value holds Herring near 0.44; effort 1 would bring it back to 0.6.
        Assert.True(dct("36")(2) < 0.45)
    End Sub

    <Theory>
    <InlineData("Trawl", "1", "fleet Trawl")>
    <InlineData("Seine", "1 -2", "'-2'")>
    Public Sub LoadTimeSeriesRefusesUnknownFleetsAndBadValues(ByVal strFleet As String, ByVal strValues As String, ByVal strMessage As String)
        Dim xModel As XElement = TinyBay()
        xModel.<timeseries_dataset>.<effort>(0).ReplaceWith(<effort fleet=<%= strFleet %>><%= strValues %></effort>)
        Dim core As cCore = LoadedCore(xModel)

        Assert.Contains(strMessage, Logged(Sub() Assert.False(core.LoadTimeSeries(1, False))))
    End Sub

    <Fact>
    Public Sub EcosimRefusesWhatItCannotRun()
        Dim xModel As XElement = TinyBay()
        xModel.Add(<ecosim_scenario><name>Flat</name><years>5</years><vulnerability>1</vulnerability></ecosim_scenario>)
        Dim core As cCore = LoadedCore(xModel)

        ' Nothing is balanced yet, so even the valid scenario is refused.
        Assert.False(core.LoadEcosimScenario(1))
        Assert.True(core.RunEcoPath())
        ' A vulnerability of 1 is not above 1.
        Assert.False(core.LoadEcosimScenario(2))
        Assert.False(core.LoadEcosimScenario(3))
        ' Each refused load closed the scenario first, so none is loaded to run.
        Assert.False(core.RunEcoSim(Nothing, True))
        Assert.True(core.LoadEcosimScenario(1))
        core.EcoSimModelParameters.NumberYears = 0
        ' A scenario of 0 years is refused before any step.
        Assert.False(core.RunEcoSim(Nothing, True))
    End Sub

End Class
