Namespace EwECore

    ''' <summary>
    ''' The run parameters of the loaded Ecosim scenario.
    ''' </summary>
    Public Class cEcoSimModelParameters
        ''' <summary>Years to run; starts at the scenario's years.</summary>
        Public Property NumberYears As Integer
    End Class

End Namespace
