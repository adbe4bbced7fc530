#Region "Namespace Importaciones"
Imports System.IO
#End Region
Public Class activacion

    ' ESTA CLASE SE MANEJAN LOS ACONTECIMIENTOS DEL PROCESO DE VERIFICACIÓN DE LICENCIA (DENTRO DE LOS DATOS LOCALES ENCRIPTADOS CON AES & DES)

    Private Shared ESTADO_LICENCIA As String = ""

    Public Shared ReadOnly f_datos_licencia As String = My.Application.Info.DirectoryPath & "\GalvariaInteractive.dll"

    Public Shared Function getEstado() As String
        Return ESTADO_LICENCIA
    End Function
    Public Shared Sub setEstado(ByVal estado As String)
        ESTADO_LICENCIA = estado
    End Sub

    Public Shared Function conectado() As Boolean
        Return My.Computer.Network.IsAvailable
    End Function

    Public Shared Function sePuedeContinuar() As Boolean
        Dim username As String = ""
        Dim purchasecode As String = ""
        Dim resultado As Boolean = False

        If conectado() = True Then 'si hay conectividad...
            If getEstado() = "ok" Then 'y todo está bien, da luz verde, (su variable estado = OK)
                resultado = True
            Else 'en caso  estado diferente a "OK" con conectividad:
                Try 'intenta verificar de nuevo los datos, almacenados localmente..
                    Dim lista_usuario As ArrayList = getDatosLocal() 'obten los datos locales...
                    If lista_usuario.Count = 2 Then 'si son 2 datos...
                        username = lista_usuario(0) : purchasecode = lista_usuario(1) 'recurre a verificar
                        checkpurchase(username, purchasecode)
                    End If
                Catch ex As Exception
                End Try
                If getEstado() = "ok" Then 'si después de la posible verificacion de estos datos almacenados es OK, permite que se inicie
                    resultado = True
                End If
            End If
        Else 'en caso de no haber conectividad...
            Try
                Dim lista_usuario As ArrayList = getDatosLocal()
                If lista_usuario.Count = 2 Then
                    username = lista_usuario(0) : purchasecode = lista_usuario(1)
                    If username <> "" And purchasecode <> "" Then
                        setEstado("ok-sololocal") ' solicita verificacion normal con setEstado/checkpurchase cuando haya conectividad
                        resultado = True
                    End If
                End If
            Catch ex As Exception
            End Try
        End If

        Return resultado
    End Function
    'OBTENER DATOS SEGUNDO PLANO (EN SERVIDOR)
    Public Shared Sub checkpurchase(ByVal username As String, ByVal purchasecode As String)
        If getEstado() = "ok" Then Exit Sub
        Dim strArr() As String
        If conectado() = True Then 'si hay conectividad con el servidor
            Try
                If Not isRevoked(username, purchasecode) Then 'si no esta anulado
                    Dim objHttpRes As System.Net.WebResponse
                    Dim strRes As StreamReader
                    Dim objHttpReq As System.Net.WebRequest
                    Dim purchase As String = ""
                    Dim lastres As String = ""
                    Dim acct As String = ""
                    Dim buyer As String = ""

                    objHttpReq = System.Net.WebRequest.Create("http://www.licensing.example/@keyauth/check/imagesoptimizer.php?purchasecode=" & purchasecode)
                    objHttpReq.Timeout = 5000
                    objHttpRes = objHttpReq.GetResponse()
                    strRes = New StreamReader(objHttpRes.GetResponseStream)
                    strArr = strRes.ReadToEnd.Split("=")
                    strRes.Close()
                    If strArr.Length = 4 Then 'Confirma que serán 4 parametros, si no tubiera esto seguro esta intentando obtener un 402
                        purchase = strArr(0)
                        lastres = strArr(1)
                        acct = strArr(2)
                        buyer = strArr(3)
                        If purchase.ToLower.Contains("images optimizer") And username.ToLower = acct.ToLower Then
                            setEstado("ok")
                        Else
                            setEstado("incorrect") 'los datos del servidor no coinciden con los datos pasados
                        End If
                    Else
                        setEstado("incorrect")
                    End If
                Else
                    setEstado("anulado")
                End If
            Catch ex As Exception
                If getDatosLocal.Count = 2 Then
                    setEstado("ok-sololocal")
                Else
                    setEstado("server")
                End If
            End Try
        Else 'en caso de no tener conectividad
            setEstado("red")
        End If
    End Sub
    Public Shared Function isRevoked(ByVal username As String, ByVal purchasecode As String) As Boolean
        Dim source As String = "http://www.licensing.example/envato/imagesoptimizer/revoked/" & username.ToLower & "_" & purchasecode
        Dim fl As String = My.Application.Info.DirectoryPath & "\revoked.tmp"
        Try
            My.Computer.Network.DownloadFile(source, fl, "", "", False, 12000, True)
            If My.Computer.FileSystem.FileExists(fl) Then
                Try
                    My.Computer.FileSystem.DeleteFile(fl)
                Catch ex As Exception
                End Try
                Return True
            End If
        Catch ex As Exception
        End Try
        Return False
    End Function
    Public Shared Sub saveDatosLocal(ByVal username As String, ByVal purchasecode As String)
        Try
            If username <> "" And purchasecode <> "" Then
                Dim encriptado As String = username & "·" & purchasecode
                Dim fs_licencia As New StreamWriter(f_datos_licencia, False, System.Text.Encoding.Default)
                fs_licencia.WriteLine(activacion_seguridad.CicloEncriptarAES(encriptado))
                fs_licencia.Close()
            Else
                My.Computer.FileSystem.DeleteFile(f_datos_licencia)
            End If

        Catch ex As Exception
        End Try
    End Sub
    Public Shared Function getDatosLocal() As ArrayList
        Dim resultado As New ArrayList
        Try
            Dim archivo_licencia As New StreamReader(f_datos_licencia, System.Text.Encoding.Default, True)
            Dim sesion_usuario As String() = activacion_seguridad.CicloDesencriptarAES(archivo_licencia.ReadLine).Split("·")
            archivo_licencia.Close()
            If sesion_usuario.Length = 2 Then
                resultado.Add(sesion_usuario(0))
                resultado.Add(sesion_usuario(1))
            End If
        Catch ex As Exception 'falla al desencriptar los datos del archivo
        End Try
        Return resultado
    End Function

End Class
