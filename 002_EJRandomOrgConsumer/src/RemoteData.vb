Imports System.IO
Imports System.Net

'   This file contains code for the RemoteData class, which fetches the
'   text of a page from a web server.

Public Class RemoteData

    '   The default time-out of a request, in milliseconds.
    Public Const DefaultTimeout As Integer = 30000

    '   Returns the text of the page at the URL. When the server answers
    '   with an error status, the text of its answer is returned too.
    Public Shared Function GetPageSimple(ByVal URL As String, ByVal Timeout As Integer) As String
        Dim Request As WebRequest = WebRequest.Create(URL)
        Dim Response As WebResponse

        Request.Timeout = Timeout
        Try
            Response = Request.GetResponse()
        Catch ex As WebException When ex.Response IsNot Nothing
            Response = ex.Response
        End Try

        Using Reader As New StreamReader(Response.GetResponseStream())
            Return Reader.ReadToEnd()
        End Using
    End Function

End Class
