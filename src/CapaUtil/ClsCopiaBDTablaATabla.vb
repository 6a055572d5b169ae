''' <summary>
''' Database-to-database variant of the copy base class: the table list comes from the source
''' database's sys.tables minus sysdiagrams, backups go under a timestamped Replica folder in the
''' backup path, and both hooks do nothing.
''' </summary>
Public Class ClsCopiaBDTablaATabla
    Inherits ClsCopiaTablaATablaBase


    Public Sub New(ConexOrigen As zClsAplicacion.ConexBdp.ConexionSQL, ConexDestino As zClsAplicacion.ConexBdp.ConexionSQL, FicheroEstructuraDestino As String, log As ILog)
        MyBase.New(ConexOrigen, ConexDestino, FicheroEstructuraDestino, log)
    End Sub


    '''ATENTO: Si se incluye una extension tipo " WHERE  ..." no sera validad para la tabla de sistema
    Public Overrides Function ObtenerListaTablas(ConexOrigen As zClsAplicacion.ConexBdp.ConexionSQL) As List(Of String)
        Dim dtTablas As New DataTable
        Dim TAdaptador As New zTableAdapter(ConexOrigen)
        TAdaptador.Fill(dtTablas, "name", String.Format("[{0}].sys.tables WHERE name NOT IN ('sysdiagrams')", ConexOrigen.BaseDatosConexion), "", "", False, True, "")

        Dim ListaRes As New List(Of String)
        ' Only the bare name column is kept, so the base class later uses table names without a
        ' schema prefix.
        For Each Fila As DataRow In dtTablas.Select()
            ListaRes.Add(Fila("name").ToString)
        Next
        Return ListaRes
    End Function

    Public Overrides Sub AntesDeActivarConstraints(ConexDestino As zClsAplicacion.ConexBdp.ConexionSQL)
    End Sub

    Public Overrides Sub DespuesDeCrearBAK(FicheroDelBak As IO.FileInfo)
    End Sub


    Public Overrides Function ObtenerDirectorioDestino() As System.IO.DirectoryInfo
        Dim PathCopias As String = zClsAplicacion.Rutas.CopiasSeguridad
        ' Timestamp to the second, in the form yyyyMMdd-HHmmss, so two runs within the same second
        ' map to the same folder.
        Dim FechaHora As String = DateTime.Now.ToString("yyyyMMdd-HHmmss")
        Dim SubDirectorio As String = "Replica-" & FechaHora
        Return New IO.DirectoryInfo(IO.Path.Combine(PathCopias, SubDirectorio))
    End Function
End Class
