' Stand-in for the maker's Utility library (Utility.Network.Http): a plain HTTP GET.
Imports System.IO
Imports System.Net
Imports System.Text

Namespace Network.Http

    Public Class IM_Http

        ''' <summary>
        ''' Sends GET url/path?query and returns the reply's text (UTF-8). Any failure, such as no
        ''' connection or an error status, gives an empty string. A timeout of 0 keeps the default.
        ''' </summary>
        Public Shared Function DoGet(url As String, path As String, query As String, timeout As Integer) As String
            Try
                Dim address As String = String.Format("{0}/{1}?{2}", url.TrimEnd("/"c), path.TrimStart("/"c), query)
                Dim request As HttpWebRequest = CType(WebRequest.Create(address), HttpWebRequest)
                If timeout > 0 Then request.Timeout = timeout
                Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                    Return reader.ReadToEnd()
                End Using
            Catch ex As Exception When TypeOf ex Is WebException OrElse TypeOf ex Is UriFormatException OrElse TypeOf ex Is IOException
                Return String.Empty
            End Try
        End Function

    End Class

End Namespace
