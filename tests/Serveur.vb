Imports System.Net

''' <summary>
''' A small HTTP server on 127.0.0.1 for the tests: answers each path with its bytes, or 404. When Lent
''' is set, it sends slowly, a chunk every 100 ms for a minute at most, until the client goes away.
''' </summary>
Friend Class Serveur
    Implements IDisposable

    Friend ReadOnly Fichiers As New Dictionary(Of String, Byte())
    Friend ReadOnly Adresse As String
    Friend Lent As Boolean
    ''' <summary>The headers of the last request, Nothing until one comes.</summary>
    Friend Entetes As Specialized.NameValueCollection
    Private ReadOnly ecoute As New HttpListener

    Friend Sub New()
        Dim libre As New Sockets.TcpListener(IPAddress.Loopback, 0)
        libre.Start()
        Adresse = "http://127.0.0.1:" & CType(libre.LocalEndpoint, IPEndPoint).Port & "/"
        libre.Stop()
        ecoute.Prefixes.Add(Adresse)
        ecoute.Start()
        Dim fil As New Threading.Thread(AddressOf Servir) With {.IsBackground = True}
        fil.Start()
    End Sub

    Private Sub Servir()
        Do
            Dim contexte As HttpListenerContext
            Try
                contexte = ecoute.GetContext()
            Catch ex As Exception
                Return
            End Try
            Entetes = contexte.Request.Headers
            Dim contenu As Byte() = Nothing
            Try
                If Not Fichiers.TryGetValue(contexte.Request.Url.AbsolutePath, contenu) Then
                    contexte.Response.StatusCode = 404
                ElseIf Lent Then
                    contexte.Response.ContentLength64 = 600L * contenu.Length
                    For i = 1 To 600
                        contexte.Response.OutputStream.Write(contenu, 0, contenu.Length)
                        contexte.Response.OutputStream.Flush()
                        Threading.Thread.Sleep(100)
                    Next
                Else
                    contexte.Response.ContentLength64 = contenu.Length
                    contexte.Response.OutputStream.Write(contenu, 0, contenu.Length)
                End If
                contexte.Response.Close()
            Catch ex As Exception
                ' The client went away.
            End Try
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ecoute.Close()
    End Sub
End Class
