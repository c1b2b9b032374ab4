Namespace EwEUtils.Utilities

    Public Class cFileUtils

        ''' <summary>
        ''' Replaces each character that is not valid in a file name by "_". With bAllowPath True
        ''' the directory separators stay.
        ''' </summary>
        Public Shared Function ToValidFileName(ByVal strName As String, ByVal bAllowPath As Boolean) As String
            Dim acInvalid As Char() = Path.GetInvalidFileNameChars()
            Dim sb As New Text.StringBuilder()
            For Each c As Char In strName
                If (bAllowPath And (c = Path.DirectorySeparatorChar Or c = Path.AltDirectorySeparatorChar)) Then
                    sb.Append(c)
                ElseIf (Array.IndexOf(acInvalid, c) >= 0) Then
                    sb.Append("_"c)
                Else
                    sb.Append(c)
                End If
            Next
            Return sb.ToString()
        End Function

    End Class

End Namespace
