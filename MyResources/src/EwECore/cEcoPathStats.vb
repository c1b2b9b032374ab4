Namespace EwECore

    ''' <summary>
    ''' Statistics of a balanced Ecopath model.
    ''' </summary>
    Public Class cEcoPathStats
        ''' <summary>The catch-weighted mean trophic level; 0 when nothing is caught.</summary>
        Public Property MeanTrophicLevelCatch As Double
    End Class

End Namespace
