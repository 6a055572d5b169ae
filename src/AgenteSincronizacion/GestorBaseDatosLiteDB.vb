Imports LiteDB

''' <summary>
''' The agent's database (IGestorBaseDatos) in one LiteDB file: the central's publications and
''' receptions, and the client's publications, sends and terminal sync records, one collection
''' each. Id is the document key and is assigned on insert. A header with an empty Marca or
''' Aplicacion, or Empresa 0, does not filter on that field.
''' </summary>
Public Class GestorBaseDatosLiteDB
    Implements IGestorBaseDatos

    ''' <summary>
    ''' One database handle serves every collection for this object's lifetime. The collections are
    ''' fetched from it by name on each call.
    ''' </summary>
    Private ReadOnly _Db As LiteDatabase

    ''' <summary>
    ''' Creates the directory if it is missing. LiteDatabase then opens the file, or creates it on
    ''' first use.
    ''' </summary>
    Public Sub New(Directorio As String, NombreFichero As String)
        If Not IO.Directory.Exists(Directorio) Then IO.Directory.CreateDirectory(Directorio)
        _Db = New LiteDatabase(New ConnectionString With {.Filename = IO.Path.Combine(Directorio, NombreFichero)})
    End Sub

    ''' <summary>
    ''' Publications, sends and terminal records each live in their own named collection, with
    ''' Central and Cliente kept apart. As a result, the same BD_Publicacion or BD_Envio type is
    ''' stored twice without the two sets mixing.
    ''' </summary>
    Private Function PubCentral() As ILiteCollection(Of BD_Publicacion)
        Return _Db.GetCollection(Of BD_Publicacion)("CentralPublicaciones")
    End Function
    Private Function PubCliente() As ILiteCollection(Of BD_Publicacion)
        Return _Db.GetCollection(Of BD_Publicacion)("ClientePublicaciones")
    End Function
    Private Function EnvCentral() As ILiteCollection(Of BD_Envio)
        Return _Db.GetCollection(Of BD_Envio)("CentralEnvios")
    End Function
    Private Function EnvCliente() As ILiteCollection(Of BD_Envio)
        Return _Db.GetCollection(Of BD_Envio)("ClienteEnvios")
    End Function
    Private Function SyncTerm() As ILiteCollection(Of BD_SyncTerminal)
        Return _Db.GetCollection(Of BD_SyncTerminal)("ClienteSyncTerminal")
    End Function

    ''' <summary>
    ''' Filters a record by the header. A Nothing header matches everything, an empty Marca or
    ''' Aplicacion and Empresa 0 act as wildcards, and text compares ignore case. For example,
    ''' header ("", "APP", 0) matches record ("X", "app", 7) but not ("X", "other", 7).
    ''' </summary>
    Private Shared Function EnGrupo(Header As CmdBdpParamHeader, Marca As String, Aplicacion As String, Empresa As Integer) As Boolean
        If Header Is Nothing Then Return True
        If Not String.IsNullOrEmpty(Header.Marca) AndAlso String.Compare(Header.Marca, Marca, True) <> 0 Then Return False
        If Not String.IsNullOrEmpty(Header.Aplicacion) AndAlso String.Compare(Header.Aplicacion, Aplicacion, True) <> 0 Then Return False
        If Header.Empresa <> 0 AndAlso Header.Empresa <> Empresa Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Returns "" when LiteDB removed a document with that key, or a message naming the Id when
    ''' none existed. Callers therefore test the string instead of catching an exception.
    ''' </summary>
    Private Shared Function Borrar(Of T)(Col As ILiteCollection(Of T), Id As Integer) As String
        If Col.Delete(Id) Then Return ""
        Return String.Format("NO EXISTE EL REGISTRO {0}", Id)
    End Function

#Region "Maestros Centrales"
    ''' <summary>
    ''' LiteDB assigns the key on insert when the object's integer Id is 0, and writes the new key
    ''' back into the object.
    ''' </summary>
    Public Sub CentralInsertPublicacion(Publicacion As BD_Publicacion) Implements IGestorBaseDatos.CentralInsertPublicacion
        PubCentral().Insert(Publicacion)
    End Sub
    ''' <summary>
    ''' Update replaces the whole stored document whose key equals Publicacion.Id. A record that is
    ''' not found is not inserted.
    ''' </summary>
    Public Sub CentralUpdatePublicacion(Publicacion As BD_Publicacion) Implements IGestorBaseDatos.CentralUpdatePublicacion
        PubCentral().Update(Publicacion)
    End Sub
    ''' <summary>
    ''' FindById returns Nothing when no document has that key. The delete command turns that into
    ''' its "NO EXISTE" error.
    ''' </summary>
    Public Function CentralLeerPublicacion(PublicacionId As Integer) As BD_Publicacion Implements IGestorBaseDatos.CentralLeerPublicacion
        Return PubCentral().FindById(PublicacionId)
    End Function
    Public Function CentralBorrarPublicacion(PublicacionId As Integer) As String Implements IGestorBaseDatos.CentralBorrarPublicacion
        Return Borrar(PubCentral(), PublicacionId)
    End Function
    ''' <summary>
    ''' Total lists ignore the header. The filtered lists read every document and then filter in
    ''' memory with EnGrupo, so their cost grows with the whole collection.
    ''' </summary>
    Public Function CentralListaPublicacionesTotal() As List(Of BD_Publicacion) Implements IGestorBaseDatos.CentralListaPublicacionesTotal
        Return PubCentral().FindAll().ToList()
    End Function
    Public Function CentralListaPublicaciones(Header As CmdBdpParamHeader) As List(Of BD_Publicacion) Implements IGestorBaseDatos.CentralListaPublicaciones
        Return PubCentral().FindAll().Where(Function(x) EnGrupo(Header, x.Marca, x.Aplicacion, x.Empresa)).ToList()
    End Function
#End Region

#Region "Maestros Cliente"
    Public Sub ClienteInsertPublicacion(Publicacion As BD_Publicacion) Implements IGestorBaseDatos.ClienteInsertPublicacion
        PubCliente().Insert(Publicacion)
    End Sub
    Public Sub ClienteUpdatePublicacion(Publicacion As BD_Publicacion) Implements IGestorBaseDatos.ClienteUpdatePublicacion
        PubCliente().Update(Publicacion)
    End Sub
    Public Function ClienteLeerPublicacion(PublicacionId As Integer) As BD_Publicacion Implements IGestorBaseDatos.ClienteLeerPublicacion
        Return PubCliente().FindById(PublicacionId)
    End Function
    Public Function ClienteBorrarPublicacion(PublicacionId As Integer) As String Implements IGestorBaseDatos.ClienteBorrarPublicacion
        Return Borrar(PubCliente(), PublicacionId)
    End Function
    Public Function ClienteListaPublicacionesTotal() As List(Of BD_Publicacion) Implements IGestorBaseDatos.ClienteListaPublicacionesTotal
        Return PubCliente().FindAll().ToList()
    End Function
    Public Function ClienteListaPublicaciones(Header As CmdBdpParamHeader) As List(Of BD_Publicacion) Implements IGestorBaseDatos.ClienteListaPublicaciones
        Return PubCliente().FindAll().Where(Function(x) EnGrupo(Header, x.Marca, x.Aplicacion, x.Empresa)).ToList()
    End Function
#End Region

#Region "Envios"
    ''' <summary>
    ''' Client and central sends share BD_Envio but are stored in separate collections. This insert
    ''' registers a client's finished send.
    ''' </summary>
    Public Sub ClienteInsertEnvio(Envio As BD_Envio) Implements IGestorBaseDatos.ClienteInsertEnvio
        EnvCliente().Insert(Envio)
    End Sub
    Public Function ClienteLeerEnvio(EnvioId As Integer) As BD_Envio Implements IGestorBaseDatos.ClienteLeerEnvio
        Return EnvCliente().FindById(EnvioId)
    End Function
    Public Function ClienteBorrarEnvio(EnvioId As Integer) As String Implements IGestorBaseDatos.ClienteBorrarEnvio
        Return Borrar(EnvCliente(), EnvioId)
    End Function
    Public Function ClienteListaEnviosTotal() As List(Of BD_Envio) Implements IGestorBaseDatos.ClienteListaEnviosTotal
        Return EnvCliente().FindAll().ToList()
    End Function
    Public Function ClienteListaEnvios(Header As CmdBdpParamHeader) As List(Of BD_Envio) Implements IGestorBaseDatos.ClienteListaEnvios
        Return EnvCliente().FindAll().Where(Function(x) EnGrupo(Header, x.Marca, x.Aplicacion, x.Empresa)).ToList()
    End Function

    ''' <summary>
    ''' Receives a finished upload at the central. The central upload command sets Id to 0 before
    ''' calling this, so Insert adds a new document with a fresh key.
    ''' </summary>
    Public Sub CentralInsertEnvio(Envio As BD_Envio) Implements IGestorBaseDatos.CentralInsertEnvio
        EnvCentral().Insert(Envio)
    End Sub
    Public Function CentralLeerEnvio(EnvioId As Integer) As BD_Envio Implements IGestorBaseDatos.CentralLeerEnvio
        Return EnvCentral().FindById(EnvioId)
    End Function
    ''' <summary>
    ''' Only the record is removed here. The reset and download commands delete the send's folder on
    ''' disk before calling this.
    ''' </summary>
    Public Function CentralBorrarEnvio(EnvioId As Integer) As String Implements IGestorBaseDatos.CentralBorrarEnvio
        Return Borrar(EnvCentral(), EnvioId)
    End Function
    Public Function CentralListaEnviosTotal() As List(Of BD_Envio) Implements IGestorBaseDatos.CentralListaEnviosTotal
        Return EnvCentral().FindAll().ToList()
    End Function
    Public Function CentralListaEnvios(Header As CmdBdpParamHeader) As List(Of BD_Envio) Implements IGestorBaseDatos.CentralListaEnvios
        Return EnvCentral().FindAll().Where(Function(x) EnGrupo(Header, x.Marca, x.Aplicacion, x.Empresa)).ToList()
    End Function
#End Region

#Region "Terminales"
    ''' <summary>
    ''' Me.SyncTerm() is needed because the parameter named SyncTerm hides the private collection
    ''' function inside these two methods.
    ''' </summary>
    Public Sub ClienteInsertSyncTerminal(SyncTerm As BD_SyncTerminal) Implements IGestorBaseDatos.ClienteInsertSyncTerminal
        Me.SyncTerm().Insert(SyncTerm)
    End Sub
    Public Sub ClienteUpdateSyncTerminal(SyncTerm As BD_SyncTerminal) Implements IGestorBaseDatos.ClienteUpdateSyncTerminal
        Me.SyncTerm().Update(SyncTerm)
    End Sub
    Public Function ClienteLeerSyncTerminal(SyncTermId As Integer) As BD_SyncTerminal Implements IGestorBaseDatos.ClienteLeerSyncTerminal
        Return SyncTerm().FindById(SyncTermId)
    End Function
    Public Function ClienteBorrarSyncTerminal(SyncTermId As Integer) As String Implements IGestorBaseDatos.ClienteBorrarSyncTerminal
        Return Borrar(SyncTerm(), SyncTermId)
    End Function
    Public Function ClienteListaSyncTerminalTotal() As List(Of BD_SyncTerminal) Implements IGestorBaseDatos.ClienteListaSyncTerminalTotal
        Return SyncTerm().FindAll().ToList()
    End Function
    ''' <summary>
    ''' The client's send registration scans this filtered list for its own terminal, then writes
    ''' EnvioCentralUltimo back through ClienteUpdateSyncTerminal.
    ''' </summary>
    Public Function ClienteListaSyncTerminal(Header As CmdBdpParamHeader) As List(Of BD_SyncTerminal) Implements IGestorBaseDatos.ClienteListaSyncTerminal
        Return SyncTerm().FindAll().Where(Function(x) EnGrupo(Header, x.Marca, x.Aplicacion, x.Empresa)).ToList()
    End Function
#End Region

End Class
