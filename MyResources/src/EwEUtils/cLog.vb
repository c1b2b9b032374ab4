Namespace EwEUtils.Core

    ''' <summary>
    ''' Writes the messages of the core and the program to standard error, one line each.
    ''' </summary>
    Public Class cLog

        Public Shared Sub Write(ByVal ex As Exception, ByVal strContext As String)
            Console.Error.WriteLine(strContext & ": " & ex.Message)
        End Sub

        Public Shared Sub Write(ByVal strMessage As String)
            Console.Error.WriteLine(strMessage)
        End Sub

    End Class

End Namespace
