' Stand-in for the maker's Utility library (Utility.Path): the program's folder and line breaks.
Namespace Path

    Public Class IM_AppPath

        ''' <summary>
        ''' The program's folder (this library is installed beside the program), without a trailing
        ''' separator.
        ''' </summary>
        Public Shared Function GetPath() As String
            Return IO.Path.GetDirectoryName(GetType(IM_AppPath).Assembly.Location)
        End Function

        ''' <summary>
        ''' The given number of line breaks.
        ''' </summary>
        Public Shared Function NewLine(count As Integer) As String
            Return String.Concat(Enumerable.Repeat(vbCrLf, count))
        End Function

    End Class

End Namespace
