' Checks for internet access by requesting one public web page and treating an HTTP OK reply as
' connected.
Imports System.Net

Module interchkconet
    Function GotInternet() As Boolean
        Dim connected As Boolean = False
        Try
            Dim objRequest As HttpWebRequest = CType(WebRequest.Create("http://www.bing.com"), HttpWebRequest)
            ' This call blocks until the server replies or the request fails.
            Dim objResponse As HttpWebResponse = CType(objRequest.GetResponse, HttpWebResponse)
            objRequest.Abort()
            If objResponse.StatusCode = HttpStatusCode.OK Then
                connected = True
            End If
        Catch ex As WebException
            ' Any failure to reach the site counts as offline instead of being thrown to the
            ' caller.
            connected = False
        Catch ex As Exception
            connected = False
        End Try


        Return connected

    End Function

End Module
