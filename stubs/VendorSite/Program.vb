' Stand-in for the vendor's web servers (the update check and the licence check), which are not
' available. It listens on 127.0.0.1 at the port given first on its command line and answers each
' GET in proxy form ("GET http://host/path?query HTTP/1.1") with the file <folder>/<host>/<path>,
' the query left out, or 404 where there is none. The folder is the second argument, or else the
' program's own folder. Usage: mono VendorSite.exe PORT [FOLDER]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Program

    Sub Main(ByVal args As String())
        Dim carpeta As String = If(args.Length > 1, args(1), AppDomain.CurrentDomain.BaseDirectory)
        Dim servidor As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        servidor.Start()
        Console.WriteLine("Serving " & carpeta & " on 127.0.0.1:" & args(0))
        While True
            Using cliente As TcpClient = servidor.AcceptTcpClient()
                Try
                    responder(cliente.GetStream(), carpeta)
                Catch ex As Exception
                    Console.WriteLine(ex.Message)
                End Try
            End Using
        End While
    End Sub

    Private Sub responder(ByVal red As NetworkStream, ByVal carpeta As String)
        Dim lector As New StreamReader(red, Encoding.ASCII)
        Dim peticion As String() = lector.ReadLine().Split(" "c)
        ' The headers are read up to the blank line that ends them.
        While lector.ReadLine() <> ""
        End While

        Dim estado As String = "404 Not Found"
        Dim cuerpo As Byte() = {}
        Dim direccion As Uri = Nothing
        If peticion.Length = 3 AndAlso peticion(0) = "GET" AndAlso Uri.TryCreate(peticion(1), UriKind.Absolute, direccion) Then
            Dim archivo As String = Path.Combine(carpeta, direccion.Host, Uri.UnescapeDataString(direccion.AbsolutePath).TrimStart("/"c))
            If File.Exists(archivo) Then
                estado = "200 OK"
                cuerpo = File.ReadAllBytes(archivo)
            End If
        End If
        Console.WriteLine(peticion(0) & " " & peticion(1) & " -> " & estado)

        Dim cabecera As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & estado & vbCrLf & "Content-Type: text/plain" & vbCrLf & "Content-Length: " & cuerpo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        red.Write(cabecera, 0, cabecera.Length)
        red.Write(cuerpo, 0, cuerpo.Length)
        red.Flush()
    End Sub

End Module
