Namespace EwEUtils.Core

    ''' <summary>
    ''' The kinds of results that the core saves by itself after a run.
    ''' </summary>
    Public Enum eAutosaveTypes As Integer
        ''' <summary>The standard results of each run.</summary>
        [Default] = 0
    End Enum

End Namespace
