Imports System.IO
Imports Traducs.Traducs
Imports ServidorMensajes.DsServidorMensajes
Public Class ClsConvesaciones
    ''' <summary>
    ''' The ConversacionesSM folder beside the executable, created on construction if absent.
    ''' </summary>
    Dim Di As DirectoryInfo
    ''' <summary>
    ''' Kept index-aligned with the array last returned by LeerConvesaciones. Cargar and Borrar take
    ''' an index from that array, so LeerConvesaciones must run first.
    ''' </summary>
    Dim listaFicherosLeidos As List(Of FileInfo)

    Public Sub New()
        Di = New DirectoryInfo(Path.Combine(My.Application.Info.DirectoryPath, "ConversacionesSM"))
        If Not Di.Exists Then Di.Create()
        listaFicherosLeidos = New List(Of FileInfo)
    End Sub

    Public Function LeerConvesaciones() As String()
        Dim lista As New List(Of String)
        listaFicherosLeidos.Clear()
        For Each fic As FileInfo In Di.GetFiles
            Try
                ' Names look like "Ventas-133000000000000000.CSM": the description ends at the
                ' last '-', and the rest is a file time shown as a date. Files that do not fit are
                ' skipped in both lists, keeping them aligned.
                Dim b = fic.Name.Substring(0, fic.Name.LastIndexOf("."c))
                Dim n = {b.Substring(0, b.LastIndexOf("-"c)), b.Substring(b.LastIndexOf("-"c) + 1)}
                lista.Add(n(0) & "-" & Date.FromFileTime(Long.Parse(n(1))).ToString("dd/MM/yyyy HH:mm"))
                listaFicherosLeidos.Add(fic)
            Catch
            End Try
        Next
        Return lista.ToArray
    End Function

    Public Function Guardar(dt As MensajeDataTable, Descripcion As String) As String
        ' After AcceptChanges, deleted rows are gone, so the count reflects only remaining
        ' messages. An empty string is returned on success.
        dt.AcceptChanges()
        Try
            If dt.Select.Length > 0 Then
                Dim ficheroMensaje As New FileInfo(Path.Combine(Di.FullName, Descripcion & "-" & Date.Now.ToFileTime & ".CSM"))
                dt.WriteXml(ficheroMensaje.FullName)
            Else
                Return Traduc(14427) 'No hay mensajes ¡
            End If
        Catch ex As Exception
            Return Traduc(14428) & ex.Message
        End Try

        Return ""
    End Function

    Public Sub Cargar(index As Integer, ByRef ds As DsServidorMensajes)
        Try
            ' The file is read into an empty clone first, so a read failure leaves ds untouched.
            ' Only on success is the table cleared and refilled. Errors are swallowed.
            Using fs = listaFicherosLeidos(index).OpenRead
                Dim tmp = ds.Mensaje.Clone()
                tmp.ReadXml(fs)
                ds.Mensaje.Clear()
                ds.Mensaje.Merge(tmp)
            End Using
        Catch
        End Try

    End Sub

    Public Function Borrar(index As Integer) As String()
        ' Re-reading refreshes the list, so indices from before the delete are no longer valid.
        listaFicherosLeidos(index).Delete()
        Return LeerConvesaciones()
    End Function

End Class
