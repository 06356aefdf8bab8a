' Stand-in for the maker's Utility library (Utility.FileSystem.String): JSON text to objects.
Imports Newtonsoft.Json

Namespace FileSystem.String

    Public Class IM_Json

        ''' <summary>
        ''' Parses the JSON text into a T. Empty or broken text gives Nothing.
        ''' </summary>
        Public Shared Function LoadObject(Of T)(json As Global.System.String) As T
            If Global.System.String.IsNullOrWhiteSpace(json) Then Return Nothing
            Try
                Return JsonConvert.DeserializeObject(Of T)(json)
            Catch ex As JsonException
                Return Nothing
            End Try
        End Function

    End Class

End Namespace
