' Stand-in for the maker's Utility library (Utility.Path): the program's folder and line breaks.
Namespace Path

    Public Class IM_AppPath

        ''' <summary>
        ''' The folder the program runs from, without a trailing separator.
        ''' </summary>
        Public Shared Function GetPath() As String
            Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd(IO.Path.DirectorySeparatorChar)
        End Function

        ''' <summary>
        ''' The given number of line breaks.
        ''' </summary>
        Public Shared Function NewLine(count As Integer) As String
            Return String.Concat(Enumerable.Repeat(vbCrLf, count))
        End Function

    End Class

End Namespace
