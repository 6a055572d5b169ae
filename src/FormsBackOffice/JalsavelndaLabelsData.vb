Imports System.Data.SqlClient
Imports CapaUtil

' What the table QR labels screen (JalsavelndaLabelsForm) reads and writes, under the names it calls:
' the label designs, the rooms and their tables, the self-ordering profiles' addresses, the QR image
' of each table's address, the label lines kept for printing (table TblParaEtiJalsaVelnda) and their
' printing. No file held them under any name; only that screen calls them.
Namespace Global.CapaDatos

    Public Module Mantenimientos_Carga

        ''' <summary>
        ''' The label designs of the labels folder (zClsAplicacion.Rutas.Etiquetas), one row a design file,
        ''' after a first empty row (the screen drops it from its list).
        ''' </summary>
        Public Sub CargarListadoDisenyosEtiquetas(ByVal Tabla As Etiquetas.DsDisenyoEtiqueta.EtiquetaDataTable, ByVal Interna As UtilDatos.ETI_TipoEtiquetaInterna, ByVal Externa As UtilDatos.ETI_TipoEtiquetaExterna)
            Tabla.Clear()
            Tabla.Rows.Add(Tabla.NewRow())
            If Not IO.Directory.Exists(zClsAplicacion.Rutas.Etiquetas) Then Exit Sub
            For Each Fichero As String In IO.Directory.GetFiles(zClsAplicacion.Rutas.Etiquetas)
                Dim Fila As DataRow = Tabla.NewRow()
                Fila("NombreFichero") = IO.Path.GetFileName(Fichero)
                Fila("Descripcion") = IO.Path.GetFileNameWithoutExtension(Fichero)
                Fila("TipoEtiqueta") = Interna
                Tabla.Rows.Add(Fila)
            Next
        End Sub

    End Module

    Public Module UtilDatosTransacciones

        ''' <summary>
        ''' A transaction on a connection of its own to the active database (Descripcion names the work).
        ''' </summary>
        Public Function ObtenerTransaccion(ByVal Descripcion As String) As SqlTransaction
            Dim Conexion As New SqlConnection(zClsAplicacion.ConexionActiva.ConexSql.CadenaConexionBD())
            Conexion.Open()
            Return Conexion.BeginTransaction()
        End Function

        ''' <summary>
        ''' Commits the transaction and closes its connection.
        ''' </summary>
        Public Sub TransaccionOK(ByVal Transaccion As SqlTransaction)
            Dim Conexion As SqlConnection = Transaccion.Connection
            Transaccion.Commit()
            Conexion.Close()
        End Sub

    End Module

    Public Module UtilDatos

        Public Enum ETI_TipoEtiquetaInterna
            CapaEtiquetas_JalsaVelndaMesas = 1
        End Enum

        Public Enum ETI_TipoEtiquetaExterna
            CapaEtiquetas_ETI = 1
        End Enum

        ''' <summary>
        ''' How a data step ended: HayError with its description; RepercutirAlUsuario when it was already told.
        ''' </summary>
        Public Class ErrCapa
            Public HayError As Boolean
            Public RepercutirAlUsuario As Boolean
            Public DescripcionError As String = ""
        End Class

        ''' <summary>
        ''' The QR image file of a room's table.
        ''' </summary>
        Public Class RutaImagenQR
            Public Salon As Integer
            Public Mesa As Integer
            Public Ruta As String
        End Class

        Public Class Acceso_ConfiguracionJalsavelnda
            ''' <summary>
            ''' The self-ordering profiles with the address their QR codes lead to (view VistaJalsavelndaInfoURL).
            ''' </summary>
            Public Shared Sub cargar_vista_config_infoURL(ByVal Tabla As DataTable)
                Call New zTableAdapter().FillRaw(Tabla, "SELECT * FROM VistaJalsavelndaInfoURL ORDER BY Perfil", True, True)
            End Sub
        End Class

        ' The rooms read by CargarSalonesMesasEnMemoria: their tables are the numbers Mesa_Inicial to Mesa_Final.
        Private Salones As DsSalones.SalonesDataTable

        Public Sub CargarSalonesMesasEnMemoria(ByVal TablaSalones As DsSalones.SalonesDataTable)
            Call New zTableAdapter().FillRaw(TablaSalones, "SELECT * FROM Salones ORDER BY Codigo", True, True)
            Salones = TablaSalones
        End Sub

        Private Function Salon(ByVal Codigo As Integer) As DataRow
            If Salones Is Nothing Then Return Nothing
            Dim Filas() As DataRow = Salones.Select("Codigo = " & Codigo)
            Return If(Filas.Length = 0, Nothing, Filas(0))
        End Function

        Public Function NombreSalon(ByVal Codigo As Integer) As String
            Dim Fila As DataRow = Salon(Codigo)
            Return If(Fila Is Nothing OrElse Fila.IsNull("Descripcion"), "", CStr(Fila("Descripcion")))
        End Function

        ' Rooms keep no sections or situations of their tables: a line has none (0) and no description.
        Public Function SeccionNombreSalon(ByVal Seccion As Integer) As String
            Return ""
        End Function

        Public Function SituacionNombreSalon(ByVal Situacion As Integer) As String
            Return ""
        End Function

        ''' <summary>
        ''' The code of table Numero in the room (a table's code is its number), or -1 when the room has no such table.
        ''' </summary>
        Public Function RecuperarMesaCodigo(ByVal CodigoSalon As Integer, ByVal Numero As Integer) As Integer
            Dim Fila As DataRow = Salon(CodigoSalon)
            If Fila Is Nothing OrElse Fila.IsNull("Mesa_Inicial") OrElse Fila.IsNull("Mesa_Final") Then Return -1
            If Numero < CInt(Fila("Mesa_Inicial")) OrElse Numero > CInt(Fila("Mesa_Final")) Then Return -1
            Return Numero
        End Function

        Public Function ObtenerNumMesaPersonalizadoJalsavelnda(ByVal CodigoSalon As Integer, ByVal CodigoMesa As Integer) As Integer
            Return CodigoMesa
        End Function

        Public Function ObtenerDescripcionMesaPersonalizadoJalsavelnda(ByVal CodigoSalon As Integer, ByVal Numero As Integer) As String
            Return CStr(Numero)
        End Function

        ''' <summary>
        ''' The description of table Numero (its number); the room's levels are not asked for.
        ''' </summary>
        Public Function ObtenerMesa_BuscarNumeroPorCodigo(ByVal CodigoMesa As Integer, ByVal Numero As Integer, ByVal CodigoSalon As Integer, ByVal Seccion As Object, ByVal Situacion As Object, ByVal Nivel As Object) As String
            Return ObtenerDescripcionMesaPersonalizadoJalsavelnda(CodigoSalon, Numero)
        End Function

        ''' <summary>
        ''' The table's identifier in the self-ordering address: room and table.
        ''' </summary>
        Public Function ObtenerIdMesaPersonalizadoJalsavelnda(ByVal CodigoSalon As Integer, ByVal CodigoMesa As Integer) As String
            Return String.Format("{0}-{1}", CodigoSalon, CodigoMesa)
        End Function

        ''' <summary>
        ''' Writes into Carpeta the QR image of each line's self-ordering address (kept in its URLComanda):
        ''' http://Ip:Puerto/?perfil=..&amp;local=..&amp;mesa=.. .
        ''' </summary>
        Public Function GenerarFicherosQRdeMesasJalsavelnda(ByVal Carpeta As String, ByVal Ds As Etiquetas.DsEti, ByVal Perfil As Integer) As List(Of RutaImagenQR)
            Dim Ficheros As New List(Of RutaImagenQR)
            IO.Directory.CreateDirectory(Carpeta)
            Dim Escritor As New ZXing.BarcodeWriter With {.Format = ZXing.BarcodeFormat.QR_CODE, .Options = New ZXing.Common.EncodingOptions With {.Width = 300, .Height = 300, .Margin = 1}}
            For Each Fila As Etiquetas.DsEti.JalsaVelndaRow In Ds.JalsaVelnda
                Fila.URLComanda = String.Format("http://{0}:{1}/?perfil={2}&local={3}&mesa={4}", Fila.Ip, Fila.Puerto, Perfil, Fila.Local, Fila.IdMesaJalsavelnda)
                Dim Fichero As New RutaImagenQR With {.Salon = CInt(Fila.Salon), .Mesa = CInt(Fila.Mesa), .Ruta = IO.Path.Combine(Carpeta, String.Format("{0}_{1}.png", Fila.Salon, Fila.Mesa))}
                Using Imagen As Drawing.Bitmap = Escritor.Write(Fila.URLComanda)
                    Imagen.Save(Fichero.Ruta, Drawing.Imaging.ImageFormat.Png)
                End Using
                Ficheros.Add(Fichero)
            Next
            Return Ficheros
        End Function

        Public Function ObtenerCmdInsertTblParaEtiJalsaVelnda(ByVal Transaccion As SqlTransaction) As SqlCommand
            Dim Cmd As New SqlCommand("INSERT INTO TblParaEtiJalsaVelnda (Salon, Mesa, NumEti, SalonDescripcion, MesaDescripcion, URLComanda) VALUES (@Salon, @Mesa, @NumEti, @SalonDescripcion, @MesaDescripcion, @URLComanda)", Transaccion.Connection, Transaccion)
            For Each Nombre As String In {"@Salon", "@Mesa", "@NumEti", "@SalonDescripcion", "@MesaDescripcion", "@URLComanda"}
                Cmd.Parameters.Add(New SqlParameter(Nombre, DBNull.Value))
            Next
            Return Cmd
        End Function

        ''' <summary>
        ''' Keeps each line for printing; Procesadas/NoProcesadas count the lines kept and not.
        ''' </summary>
        Public Function EjecutarInsertTblParaEtiJalsaVelnda(ByVal Tabla As Etiquetas.DsEti.JalsaVelndaDataTable, ByVal Cmd As SqlCommand, ByVal Transaccion As SqlTransaction, ByRef NoProcesadas As Integer, ByRef Procesadas As Integer) As ErrCapa
            Dim Resultado As New ErrCapa
            For Each Fila As Etiquetas.DsEti.JalsaVelndaRow In Tabla
                For Each Columna As String In {"Salon", "Mesa", "NumEti", "SalonDescripcion", "MesaDescripcion", "URLComanda"}
                    Cmd.Parameters("@" & Columna).Value = Fila(Columna)
                Next
                Try
                    Cmd.ExecuteNonQuery()
                    Procesadas += 1
                Catch ex As SqlException
                    NoProcesadas += 1
                    Resultado.HayError = True
                    Resultado.DescripcionError = ex.Message
                    Return Resultado
                End Try
            Next
            Return Resultado
        End Function

        ''' <summary>
        ''' Prints the lines' labels on the default printer under the design's name: each label the room, the table
        ''' and the table's QR code, NumEti of each (Desde, when not 0, is the first line printed).
        ''' </summary>
        Public Sub ImprimirEtiquetasJalsaVelndaQR(ByVal Ds As Etiquetas.DsEti, ByVal Procesadas As Integer, ByVal Desde As Integer, ByVal Disenyo As String, ByVal FicherosQR As List(Of RutaImagenQR))
            Dim Lista As New List(Of Etiquetas.DsEti.JalsaVelndaRow)
            For Each Fila As Etiquetas.DsEti.JalsaVelndaRow In Ds.JalsaVelnda
                If Desde = 0 OrElse Fila("Linea") >= Desde Then
                    For n As Integer = 1 To CInt(Fila.NumEti)
                        Lista.Add(Fila)
                    Next
                End If
            Next
            If Lista.Count = 0 Then Exit Sub
            Dim Siguiente As Integer = 0
            Using Documento As New Drawing.Printing.PrintDocument
                Documento.DocumentName = Disenyo
                AddHandler Documento.PrintPage, Sub(sender As Object, e As Drawing.Printing.PrintPageEventArgs)
                                                    Dim Fila As Etiquetas.DsEti.JalsaVelndaRow = Lista(Siguiente)
                                                    Dim Texto As String = Fila.SalonDescripcion & Environment.NewLine & Fila.MesaDescripcion
                                                    e.Graphics.DrawString(Texto, SystemFonts.DefaultFont, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
                                                    Dim Qr As RutaImagenQR = FicherosQR.Find(Function(f) f.Salon = Fila.Salon AndAlso f.Mesa = Fila.Mesa)
                                                    If Qr IsNot Nothing Then
                                                        Using Imagen As Drawing.Image = Drawing.Image.FromFile(Qr.Ruta)
                                                            e.Graphics.DrawImage(Imagen, e.MarginBounds.Left, e.MarginBounds.Top + 40, 150, 150)
                                                        End Using
                                                    End If
                                                    Siguiente += 1
                                                    e.HasMorePages = Siguiente < Lista.Count
                                                End Sub
                Documento.Print()
            End Using
        End Sub

        ''' <summary>
        ''' Deletes the folder and what it holds.
        ''' </summary>
        Public Sub VaciarDirectorio(ByVal Carpeta As String)
            If IO.Directory.Exists(Carpeta) Then IO.Directory.Delete(Carpeta, True)
        End Sub

    End Module

End Namespace
