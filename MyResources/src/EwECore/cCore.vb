Namespace EwECore

    ''' <summary>
    ''' Called after each Ecosim time step with the step number, from 1.
    ''' </summary>
    Public Delegate Sub TimeStepDelegate(ByVal iTimeStep As Integer)

    ''' <summary>
    ''' Loads a food-web model, balances it (Ecopath), runs its time-dynamic scenarios (Ecosim)
    ''' and saves the results. Messages go to cLog.
    ''' </summary>
    Public Class cCore

        ''' <summary>The one parameter of a group that the mass balance estimates.</summary>
        Private Enum eEstimate As Integer
            Biomass
            PB
            EE
        End Enum

        Private m_dctAutosave As New Dictionary(Of eAutosaveTypes, Boolean)
        Private m_model As cEwEModel = Nothing
        Private m_stats As cEcoPathStats = Nothing
        Private m_scenario As cEcosimScenario = Nothing
        Private m_params As cEcoSimModelParameters = Nothing
        ''' <summary>Loaded effort series by fleet index.</summary>
        Private m_dctEffort As New Dictionary(Of Integer, Double())

        ' The balanced model, by group index; Double.NaN where a group has no such value.
        Private m_adB As Double(), m_adPB As Double(), m_adQB As Double(), m_adEE As Double(), m_adTL As Double()
        ''' <summary>Share of prey i in the diet of predator j: m_adDC(j, i).</summary>
        Private m_adDC As Double(,)
        ''' <summary>Catch of fleet f on group i: m_adCatch(f, i).</summary>
        Private m_adCatch As Double(,)

        ''' <summary>The folder that autosaved results are written to.</summary>
        Public Property OutputPath As String = "."

        Public Property Autosave(ByVal eType As eAutosaveTypes) As Boolean
            Get
                Return m_dctAutosave.ContainsKey(eType) AndAlso m_dctAutosave(eType)
            End Get
            Set(ByVal value As Boolean)
                m_dctAutosave(eType) = value
            End Set
        End Property

        ''' <summary>The loaded model, Nothing when none is loaded.</summary>
        Public ReadOnly Property EwEModel As cEwEModel
            Get
                Return m_model
            End Get
        End Property

        ''' <summary>The statistics of the last balanced run, Nothing before it.</summary>
        Public ReadOnly Property EcopathStats As cEcoPathStats
            Get
                Return m_stats
            End Get
        End Property

        ''' <summary>The parameters of the loaded Ecosim scenario, Nothing when none is loaded.</summary>
        Public ReadOnly Property EcoSimModelParameters As cEcoSimModelParameters
            Get
                Return m_params
            End Get
        End Property

        Public ReadOnly Property nEcosimScenarios As Integer
            Get
                Return If(m_model Is Nothing, 0, m_model.EcosimScenarios.Count)
            End Get
        End Property

        Public ReadOnly Property nTimeSeriesDatasets As Integer
            Get
                Return If(m_model Is Nothing, 0, m_model.TimeSeriesDatasets.Count)
            End Get
        End Property

        Public ReadOnly Property nEcosimYears As Integer
            Get
                Return If(m_params Is Nothing, 0, m_params.NumberYears)
            End Get
        End Property

        ''' <summary>Monthly steps: years x 12.</summary>
        Public ReadOnly Property nEcosimTimeSteps As Integer
            Get
                Return nEcosimYears * 12
            End Get
        End Property

#Region " Model "

        ''' <summary>
        ''' Closes what was loaded and reads a model file. False, with a message, when the file is
        ''' missing or unreadable, or a diet or catch names no group of the model.
        ''' </summary>
        Public Function LoadModel(ByVal strFile As String) As Boolean
            CloseModel()
            Try
                Dim model As cEwEModel
                Using r As New StreamReader(strFile)
                    model = CType(New XmlSerializer(GetType(cEwEModel)).Deserialize(r), cEwEModel)
                End Using
                Dim lstNames As New List(Of String)
                For Each grp As cEwEGroup In model.Groups
                    lstNames.AddRange(grp.Diet.Select(Function(dc) dc.Prey))
                Next
                For Each fleet As cEwEFleet In model.Fleets
                    lstNames.AddRange(fleet.Catches.Select(Function(c) c.Group))
                Next
                For Each strName As String In lstNames
                    If (FindGroup(model, strName) < 0) Then
                        Throw New InvalidDataException("no group named " & strName)
                    End If
                Next
                m_model = model
                Return True
            Catch ex As Exception
                cLog.Write(String.Format(CoreMessages.ECOPATH_LOAD_FAILED, strFile, ex.Message))
                Return False
            End Try
        End Function

        ''' <summary>Unloads the model, its balance and its scenario.</summary>
        Public Sub CloseModel()
            CloseEcosimScenario()
            m_model = Nothing
            m_stats = Nothing
        End Sub

        Private Shared Function FindGroup(ByVal model As cEwEModel, ByVal strName As String) As Integer
            Return model.Groups.FindIndex(Function(grp) grp.Name = strName)
        End Function

#End Region ' Model

#Region " Ecopath "

        ''' <summary>
        ''' Balances the loaded model: for every producer and consumer i,
        ''' B_i * PB_i * EE_i = sum_j (B_j * QB_j * DC_ji) + C_i, with the one missing parameter of
        ''' each group as the unknowns of one linear system. Then trophic levels and the mean trophic
        ''' level of the catch. True when the model balances.
        ''' </summary>
        Public Function RunEcoPath() As Boolean
            m_stats = Nothing
            If (m_model Is Nothing) Then Return False

            Dim lGroups As List(Of cEwEGroup) = m_model.Groups
            Dim n As Integer = lGroups.Count
            Dim aeEstimate(n - 1) As eEstimate
            Dim adCatch(n - 1) As Double
            ReDim m_adB(n - 1), m_adPB(n - 1), m_adQB(n - 1), m_adEE(n - 1), m_adTL(n - 1)
            m_adDC = New Double(n - 1, n - 1) {}
            m_adCatch = New Double(m_model.Fleets.Count - 1, n - 1) {}

            For iFleet As Integer = 0 To m_model.Fleets.Count - 1
                For Each c As cCatch In m_model.Fleets(iFleet).Catches
                    Dim iGroup As Integer = FindGroup(m_model, c.Group)
                    m_adCatch(iFleet, iGroup) += c.Value
                    adCatch(iGroup) += c.Value
                Next
            Next

            For iGroup As Integer = 0 To n - 1
                Dim grp As cEwEGroup = lGroups(iGroup)
                m_adB(iGroup) = grp.Biomass.GetValueOrDefault(Double.NaN)
                m_adPB(iGroup) = Double.NaN
                m_adQB(iGroup) = Double.NaN
                m_adEE(iGroup) = Double.NaN
                If (grp.GroupType = eGroupType.Detritus) Then Continue For

                m_adPB(iGroup) = grp.PB.GetValueOrDefault(Double.NaN)
                m_adEE(iGroup) = grp.EE.GetValueOrDefault(Double.NaN)
                Dim nMissing As Integer = {m_adB(iGroup), m_adPB(iGroup), m_adEE(iGroup)}.Count(Function(d) Double.IsNaN(d))
                If (nMissing <> 1) Then
                    cLog.Write(String.Format(CoreMessages.ECOPATH_PARAMESTIMATION_FAILED_MANYMISSING, grp.Name, nMissing))
                    Return False
                End If
                aeEstimate(iGroup) = If(Double.IsNaN(m_adB(iGroup)), eEstimate.Biomass, If(Double.IsNaN(m_adPB(iGroup)), eEstimate.PB, eEstimate.EE))

                If (grp.GroupType = eGroupType.Consumer) Then
                    m_adQB(iGroup) = grp.QB.GetValueOrDefault(Double.NaN)
                    If (Not m_adQB(iGroup) > 0) Then
                        cLog.Write(String.Format(CoreMessages.ECOPATH_INVALIDMODEL_QB0, grp.Name))
                        Return False
                    End If
                    For Each dc As cDietShare In grp.Diet
                        m_adDC(iGroup, FindGroup(m_model, dc.Prey)) += dc.Share
                    Next
                End If
            Next

            ' One equation a group; detritus rows only hold their place.
            Dim adA(n - 1, n - 1) As Double
            Dim adX(n - 1) As Double
            For iPrey As Integer = 0 To n - 1
                If (lGroups(iPrey).GroupType = eGroupType.Detritus) Then
                    adA(iPrey, iPrey) = 1
                    Continue For
                End If
                Select Case aeEstimate(iPrey)
                    Case eEstimate.Biomass
                        adA(iPrey, iPrey) += m_adPB(iPrey) * m_adEE(iPrey)
                    Case eEstimate.PB
                        adA(iPrey, iPrey) += m_adB(iPrey) * m_adEE(iPrey)
                    Case Else
                        adA(iPrey, iPrey) += m_adB(iPrey) * m_adPB(iPrey)
                End Select
                adX(iPrey) = adCatch(iPrey)
                For iPred As Integer = 0 To n - 1
                    If (m_adDC(iPred, iPrey) = 0) Then Continue For
                    If (aeEstimate(iPred) = eEstimate.Biomass) Then
                        adA(iPrey, iPred) -= m_adQB(iPred) * m_adDC(iPred, iPrey)
                    Else
                        adX(iPrey) += m_adB(iPred) * m_adQB(iPred) * m_adDC(iPred, iPrey)
                    End If
                Next
            Next
            If (Not Solve(adA, adX)) Then Return False

            ' The estimates first, then the EE of every group, so that a wrong estimate is named
            ' before the EE it spoils.
            For iGroup As Integer = 0 To n - 1
                If (lGroups(iGroup).GroupType = eGroupType.Detritus) Then Continue For
                Dim strError As String = Nothing
                Select Case aeEstimate(iGroup)
                    Case eEstimate.Biomass
                        m_adB(iGroup) = adX(iGroup)
                        If (Not m_adB(iGroup) > 0) Then strError = CoreMessages.ECOPATH_PARAMESTIMATION_FAILED_B
                    Case eEstimate.PB
                        m_adPB(iGroup) = adX(iGroup)
                        If (Not m_adPB(iGroup) > 0) Then strError = CoreMessages.ECOPATH_PARAMESTIMATION_FAILED_PB
                    Case Else
                        m_adEE(iGroup) = adX(iGroup)
                End Select
                If (strError IsNot Nothing) Then
                    cLog.Write(String.Format(strError, lGroups(iGroup).Name, adX(iGroup)))
                    Return False
                End If
            Next
            ' Rounding may put an EE of exactly 0 or 1 a hair outside, so the bounds allow for it.
            For iGroup As Integer = 0 To n - 1
                If (m_adEE(iGroup) < -0.000000001 Or m_adEE(iGroup) > 1.000000001) Then
                    cLog.Write(String.Format(CoreMessages.ECOPATH_INVALIDMODEL_EE, lGroups(iGroup).Name, m_adEE(iGroup)))
                    Return False
                End If
            Next

            ' Trophic levels: 1 for producers and detritus, 1 + sum_i DC_ji * TL_i for consumer j.
            Dim adT(n - 1, n - 1) As Double
            For iPred As Integer = 0 To n - 1
                m_adTL(iPred) = 1
                For iPrey As Integer = 0 To n - 1
                    adT(iPred, iPrey) = If(iPred = iPrey, 1, 0) - m_adDC(iPred, iPrey)
                Next
            Next
            If (Not Solve(adT, m_adTL)) Then Return False

            Dim dCatch As Double = adCatch.Sum()
            Dim dCatchTL As Double = Enumerable.Range(0, n).Sum(Function(i) adCatch(i) * m_adTL(i))
            m_stats = New cEcoPathStats With {.MeanTrophicLevelCatch = If(dCatch > 0, dCatchTL / dCatch, 0)}

            If (Autosave(eAutosaveTypes.Default)) Then
                Dim lstLines As New List(Of String) From {"group,trophic_level,biomass,pb,qb,ee"}
                For iGroup As Integer = 0 To n - 1
                    lstLines.Add(String.Join(",", lGroups(iGroup).Name, ToCsv(m_adTL(iGroup)), ToCsv(m_adB(iGroup)),
                                             ToCsv(m_adPB(iGroup)), ToCsv(m_adQB(iGroup)), ToCsv(m_adEE(iGroup))))
                Next
                SaveCsv("ecopath_basic_estimates.csv", lstLines, CoreMessages.ECOPATH_RESULTS_SAVED_SUCCESS, CoreMessages.ECOPATH_RESULTS_SAVED_FAILED, True)
            End If
            Return True
        End Function

        ''' <summary>
        ''' Solves A x = b by Gaussian elimination with partial pivoting; x replaces b. False, with a
        ''' message naming the group of the column that has no pivot, when A is singular.
        ''' </summary>
        Private Function Solve(ByVal adA As Double(,), ByVal adB As Double()) As Boolean
            Dim n As Integer = adB.Length
            For k As Integer = 0 To n - 1
                Dim iPivot As Integer = k
                For i As Integer = k + 1 To n - 1
                    If (Math.Abs(adA(i, k)) > Math.Abs(adA(iPivot, k))) Then iPivot = i
                Next
                If (Not Math.Abs(adA(iPivot, k)) > 0.000000000001) Then
                    cLog.Write(String.Format(CoreMessages.ECOPATH_PARAMESTIMATION_FAILED_NOTUNIQUE, m_model.Groups(k).Name))
                    Return False
                End If
                For j As Integer = 0 To n - 1
                    Dim d As Double = adA(k, j)
                    adA(k, j) = adA(iPivot, j)
                    adA(iPivot, j) = d
                Next
                Dim dB As Double = adB(k)
                adB(k) = adB(iPivot)
                adB(iPivot) = dB
                For i As Integer = k + 1 To n - 1
                    Dim dFactor As Double = adA(i, k) / adA(k, k)
                    For j As Integer = k To n - 1
                        adA(i, j) -= dFactor * adA(k, j)
                    Next
                    adB(i) -= dFactor * adB(k)
                Next
            Next
            For k As Integer = n - 1 To 0 Step -1
                For j As Integer = k + 1 To n - 1
                    adB(k) -= adA(k, j) * adB(j)
                Next
                adB(k) /= adA(k, k)
            Next
            Return True
        End Function

#End Region ' Ecopath

#Region " Ecosim "

        ''' <summary>
        ''' Loads scenario iScenario (from 1) of the balanced model. False when it is out of range,
        ''' the model has not balanced, or its vulnerability is not above 1.
        ''' </summary>
        Public Function LoadEcosimScenario(ByVal iScenario As Integer) As Boolean
            CloseEcosimScenario()
            If (iScenario < 1 Or iScenario > nEcosimScenarios Or m_stats Is Nothing) Then Return False
            Dim scenario As cEcosimScenario = m_model.EcosimScenarios(iScenario - 1)
            If (Not scenario.Vulnerability > 1) Then Return False
            m_scenario = scenario
            m_params = New cEcoSimModelParameters With {.NumberYears = scenario.Years}
            Return True
        End Function

        ''' <summary>Unloads the scenario and its time series.</summary>
        Public Sub CloseEcosimScenario()
            m_scenario = Nothing
            m_params = Nothing
            m_dctEffort.Clear()
        End Sub

        ''' <summary>
        ''' Loads the effort series of dataset iDataset (from 1); with bAppend False the series
        ''' loaded before are unloaded first. False, with a message, for a fleet the model does not
        ''' have or a value that is not a number of 0 or more.
        ''' </summary>
        Public Function LoadTimeSeries(ByVal iDataset As Integer, ByVal bAppend As Boolean) As Boolean
            If (Not bAppend) Then m_dctEffort.Clear()
            If (iDataset < 1 Or iDataset > nTimeSeriesDatasets) Then Return False

            Dim dataset As cTimeSeriesDataset = m_model.TimeSeriesDatasets(iDataset - 1)
            Dim dctEffort As New Dictionary(Of Integer, Double())
            For Each effort As cEffortSeries In dataset.Efforts
                Dim iFleet As Integer = m_model.Fleets.FindIndex(Function(f) f.Name = effort.Fleet)
                If (iFleet < 0) Then
                    cLog.Write(String.Format(CoreMessages.TIMESERIES_ERROR_INVALIDFLEET, effort.Fleet, dataset.Name))
                    Return False
                End If
                Dim astrValues As String() = effort.Values.Split(CType(Nothing, Char()), StringSplitOptions.RemoveEmptyEntries)
                ' An empty series is refused as a value that is not a number.
                If (astrValues.Length = 0) Then astrValues = {effort.Values}
                Dim adValues(astrValues.Length - 1) As Double
                For i As Integer = 0 To astrValues.Length - 1
                    If (Not Double.TryParse(astrValues(i), NumberStyles.Float, CultureInfo.InvariantCulture, adValues(i)) OrElse Not adValues(i) >= 0) Then
                        cLog.Write(String.Format(CoreMessages.TIMESERIES_ERROR_VALUEFORMAT, astrValues(i), effort.Fleet))
                        Return False
                    End If
                Next
                dctEffort(iFleet) = adValues
            Next
            For Each kvp As KeyValuePair(Of Integer, Double()) In dctEffort
                m_dctEffort(kvp.Key) = kvp.Value
            Next
            Return True
        End Function

        ''' <summary>
        ''' Runs the loaded scenario in monthly steps from the balanced biomasses, with foraging
        ''' arena consumption and fishing mortality scaled by the loaded effort series. False with no
        ''' scenario loaded, NumberYears below 1, or a biomass that is not a finite number above 0.
        ''' </summary>
        ''' <param name="TimeStepHandler">Called after each time step, when not Nothing.</param>
        ''' <param name="bRunSilent">True keeps the run's messages out of the log.</param>
        Public Function RunEcoSim(ByVal TimeStepHandler As TimeStepDelegate, ByVal bRunSilent As Boolean) As Boolean
            If (m_scenario Is Nothing OrElse m_params.NumberYears < 1) Then Return False

            Dim lGroups As List(Of cEwEGroup) = m_model.Groups
            Dim n As Integer = lGroups.Count
            Dim nFleets As Integer = m_model.Fleets.Count
            Dim dK As Double = m_scenario.Vulnerability
            Dim dt As Double = 1 / 12
            Dim adB As Double() = CType(m_adB.Clone(), Double())
            Dim adX(n - 1) As Double
            Dim adQ(n - 1, n - 1) As Double
            Dim adEffort(nFleets - 1) As Double
            Dim aiLiving As Integer() = Enumerable.Range(0, n).Where(Function(i) lGroups(i).GroupType <> eGroupType.Detritus).ToArray()
            Dim lstLines As New List(Of String) From {"time_step," & String.Join(",", aiLiving.Select(Function(i) lGroups(i).Name))}

            For iStep As Integer = 1 To nEcosimTimeSteps
                Dim iYear As Integer = (iStep - 1) \ 12
                For iFleet As Integer = 0 To nFleets - 1
                    Dim adSeries As Double() = Nothing
                    adEffort(iFleet) = 1
                    If (m_dctEffort.TryGetValue(iFleet, adSeries)) Then
                        adEffort(iFleet) = adSeries(Math.Min(iYear, adSeries.Length - 1))
                    End If
                Next
                For i As Integer = 0 To n - 1
                    adX(i) = adB(i) / m_adB(i)
                Next
                For iPred As Integer = 0 To n - 1
                    For iPrey As Integer = 0 To n - 1
                        If (m_adDC(iPred, iPrey) = 0) Then Continue For
                        adQ(iPred, iPrey) = m_adB(iPred) * m_adQB(iPred) * m_adDC(iPred, iPrey) *
                                            dK * adX(iPrey) * adX(iPred) / (dK - 1 + adX(iPred))
                    Next
                Next

                Dim adNew As Double() = CType(adB.Clone(), Double())
                For Each i As Integer In aiLiving
                    Dim dP As Double
                    If (lGroups(i).GroupType = eGroupType.Producer) Then
                        dP = m_adPB(i) * adB(i) * 2 / (1 + adX(i))
                    Else
                        dP = m_adPB(i) / m_adQB(i) * Enumerable.Range(0, n).Sum(Function(iPrey) adQ(i, iPrey))
                    End If
                    Dim dZ As Double = m_adPB(i) * (1 - m_adEE(i))
                    For iPred As Integer = 0 To n - 1
                        dZ += adQ(iPred, i) / adB(i)
                    Next
                    For iFleet As Integer = 0 To nFleets - 1
                        dZ += m_adCatch(iFleet, i) / m_adB(i) * adEffort(iFleet)
                    Next
                    If (dZ = 0) Then
                        adNew(i) = adB(i) + dP * dt
                    Else
                        adNew(i) = dP / dZ + (adB(i) - dP / dZ) * Math.Exp(-dZ * dt)
                    End If
                    If (Not (adNew(i) > 0 And adNew(i) < Double.PositiveInfinity)) Then Return False
                Next
                adB = adNew

                If (TimeStepHandler IsNot Nothing) Then TimeStepHandler(iStep)
                lstLines.Add(iStep.ToString(CultureInfo.InvariantCulture) & "," & String.Join(",", aiLiving.Select(Function(i) ToCsv(adB(i)))))
            Next

            If (Autosave(eAutosaveTypes.Default)) Then
                SaveCsv("ecosim_biomass.csv", lstLines, CoreMessages.ECOSIM_RESULTS_SAVE_SUCCESS, CoreMessages.ECOSIM_RESULTS_SAVE_FAILED, Not bRunSilent)
            End If
            Return True
        End Function

#End Region ' Ecosim

#Region " Output "

        ''' <summary>A number in the invariant culture at round-trip precision; empty for NaN.</summary>
        Private Shared Function ToCsv(ByVal d As Double) As String
            Return If(Double.IsNaN(d), "", d.ToString("R", CultureInfo.InvariantCulture))
        End Function

        ''' <summary>
        ''' Writes lstLines to strFileName in OutputPath, making the folder when missing, and logs
        ''' the outcome when bLog is True.
        ''' </summary>
        Private Sub SaveCsv(ByVal strFileName As String, ByVal lstLines As List(Of String),
                            ByVal strSuccess As String, ByVal strFailed As String, ByVal bLog As Boolean)
            Dim strFile As String = Path.Combine(OutputPath, strFileName)
            Try
                Directory.CreateDirectory(OutputPath)
                File.WriteAllLines(strFile, lstLines)
                If (bLog) Then cLog.Write(String.Format(strSuccess, strFile))
            Catch ex As Exception
                If (bLog) Then cLog.Write(String.Format(strFailed, strFile, ex.Message))
            End Try
        End Sub

#End Region ' Output

    End Class

End Namespace
