Namespace EwEUtils.SystemUtilities

    ''' <summary>
    ''' Holds small static helpers over a condition and the environment's bitness.
    ''' </summary>
    Public Class cSystemUtils

        ''' <summary>
        ''' Returns tTrue when bCondition holds, else tFalse.
        ''' </summary>
        Public Shared Function IIF(Of T)(ByVal bCondition As Boolean, ByVal tTrue As T, ByVal tFalse As T) As T
            ' Both values are evaluated by the caller before the call, unlike the VB If operator.
            If (bCondition) Then
                Return tTrue
            End If
            Return tFalse
        End Function

        Public Shared Function Is64BitOS() As Boolean
            Return Environment.Is64BitOperatingSystem
        End Function

        Public Shared Function Is64BitProcess() As Boolean
            ' This can be False on a 64-bit OS when the process runs as 32-bit.
            Return Environment.Is64BitProcess
        End Function

    End Class

End Namespace
