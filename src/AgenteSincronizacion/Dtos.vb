''' <summary>
''' Holds three data records and one request/response command, and each can turn itself into an
''' ordered list of byte arrays and back. Every Serialize or SerializeRequest method writes one
''' array per field at a fixed position, and the matching Deserialize method reads those same
''' positions, so the two must always change together. Integers and dates go through the
''' little-endian helper, strings through the string helper, and booleans through BitConverter.
''' BD_SyncTerminal keeps one entry per publication type, which MarcarPublicacionComoIxverenda
''' updates from a BD_Publicacion, and it nests those entries inside its own serialized form as
''' framed byte blocks. The command class also carries error text back in its result.
''' </summary>
Public Class BD_Publicacion

    Public Property Id As Integer
    Public Property [GUID] As String
    Public Property Marca As String
    Public Property Aplicacion As String
    Public Property Empresa As Integer
    Public Property TipoPublicacion As String
    Public Property FechaPublicacion As Date
    Public Property VersionDatos As Integer
    Public Property ID_UsuarioCentral As String
    Public Property DirectorioDatosLocal As String
    Public Property Descripcion As String
    Public Property EsAFuturo As Boolean

    ''' <summary>
    ''' This is a shallow copy made with MemberwiseClone. Every property here is a value type or an
    ''' immutable string, so the copy shares no mutable state with the original.
    ''' </summary>
    Public Function ClonadoSuperficial() As BD_Publicacion

        Return Me.MemberwiseClone()

    End Function

    ''' <summary>
    ''' Produces 12 arrays whose slot order is not the declaration order: EsAFuturo sits at slot 8
    ''' and GUID is last at slot 11. A new field therefore has to be appended after slot 11, both
    ''' here and in DeserializeRequest.
    ''' </summary>
    Public Function Serialize() As List(Of Byte())

        Dim ret As New List(Of Byte())

        ret.Add(BitConverterLittleEndianSafe.GetBytes(Id))
        ret.Add(BitConverterStringSafe.GetBytes(Marca))
        ret.Add(BitConverterStringSafe.GetBytes(Aplicacion))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(Empresa))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(FechaPublicacion))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(VersionDatos))
        ret.Add(BitConverterStringSafe.GetBytes(ID_UsuarioCentral))
        ret.Add(BitConverterStringSafe.GetBytes(Descripcion))
        ' BitConverter.GetBytes on a Boolean yields a single byte, so byte order does not matter.
        ' DeserializeRequest reads that byte back with ToBoolean at index 0.
        ret.Add(BitConverter.GetBytes(EsAFuturo))
        ret.Add(BitConverterStringSafe.GetBytes(TipoPublicacion))
        ret.Add(BitConverterStringSafe.GetBytes(DirectorioDatosLocal))
        ret.Add(BitConverterStringSafe.GetBytes([GUID]))

        Return ret

    End Function

    ''' <summary>
    ''' Reads by position only, with no count check. The values must come from Serialize in this
    ''' same class, and a list shorter than 12 items raises an out-of-range exception.
    ''' </summary>
    Public Sub DeserializeRequest(values As List(Of Byte()))

        Id = BitConverterLittleEndianSafe.ToInt32(values(0), 0)
        Marca = BitConverterStringSafe.GetString(values(1))
        Aplicacion = BitConverterStringSafe.GetString(values(2))
        Empresa = BitConverterLittleEndianSafe.ToInt32(values(3), 0)
        FechaPublicacion = BitConverterLittleEndianSafe.ToDatetime(values(4), 0)
        VersionDatos = BitConverterLittleEndianSafe.ToInt32(values(5), 0)
        ID_UsuarioCentral = BitConverterStringSafe.GetString(values(6))
        Descripcion = BitConverterStringSafe.GetString(values(7))
        EsAFuturo = BitConverter.ToBoolean(values(8), 0)
        TipoPublicacion = BitConverterStringSafe.GetString(values(9))
        DirectorioDatosLocal = BitConverterStringSafe.GetString(values(10))
        [GUID] = BitConverterStringSafe.GetString(values(11))

    End Sub

End Class

Public Class BD_Envio

    Public Property Id As Integer
    Public Property [GUID] As String
    Public Property Marca As String
    Public Property Aplicacion As String
    Public Property Empresa As Integer
    Public Property FechaEnvio As Date
    Public Property VersionDatos As Integer
    Public Property ID_UsuarioCliente As String
    Public Property DirectorioDatosLocal As String
    Public Property Terminal As Integer

    ''' <summary>
    ''' A MemberwiseClone copy; every property is a value type or a string, so nothing mutable is
    ''' shared with the original.
    ''' </summary>
    Public Function ClonadoSuperficial() As BD_Envio

        Return Me.MemberwiseClone()

    End Function

    ''' <summary>
    ''' Follows the same scheme as BD_Publicacion but with 10 slots. Terminal sits at slot 7,
    ''' between ID_UsuarioCliente and DirectorioDatosLocal, and GUID is last at slot 9.
    ''' </summary>
    Public Function Serialize() As List(Of Byte())

        Dim ret As New List(Of Byte())

        ret.Add(BitConverterLittleEndianSafe.GetBytes(Id))
        ret.Add(BitConverterStringSafe.GetBytes(Marca))
        ret.Add(BitConverterStringSafe.GetBytes(Aplicacion))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(Empresa))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(FechaEnvio))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(VersionDatos))
        ret.Add(BitConverterStringSafe.GetBytes(ID_UsuarioCliente))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(Terminal))
        ret.Add(BitConverterStringSafe.GetBytes(DirectorioDatosLocal))
        ret.Add(BitConverterStringSafe.GetBytes([GUID]))

        Return ret

    End Function

    ''' <summary>
    ''' Must mirror Serialize slot for slot. Terminal is read from values(7) as an Int32, so moving
    ''' it relative to the string fields would misread both.
    ''' </summary>
    Public Sub DeserializeRequest(values As List(Of Byte()))

        Id = BitConverterLittleEndianSafe.ToInt32(values(0), 0)
        Marca = BitConverterStringSafe.GetString(values(1))
        Aplicacion = BitConverterStringSafe.GetString(values(2))
        Empresa = BitConverterLittleEndianSafe.ToInt32(values(3), 0)
        FechaEnvio = BitConverterLittleEndianSafe.ToDatetime(values(4), 0)
        VersionDatos = BitConverterLittleEndianSafe.ToInt32(values(5), 0)
        ID_UsuarioCliente = BitConverterStringSafe.GetString(values(6))
        Terminal = BitConverterLittleEndianSafe.ToInt32(values(7), 0)
        DirectorioDatosLocal = BitConverterStringSafe.GetString(values(8))
        [GUID] = BitConverterStringSafe.GetString(values(9))

    End Sub

End Class

Public Class BD_SyncTerminal

    Public Property Id As Integer
    Public Property Marca As String
    Public Property Aplicacion As String
    Public Property Empresa As Integer
    Public Property Terminal As Integer
    Public Property TerminalDescripcion As String
    Public Property VersionDatos As Integer
    Public Property ID_UsuarioCliente As String
    Public Property BaseDatosAccesoLocal As Boolean
    Public Property BaseDatosID As String
    Public Property BaseDatosDescripcion As String
    Public Property InfoPublicaciones As List(Of BD_SyncTerminal_InfoPublicacion)
    Public Property EnvioCentralUltimo As Date

    ''' <summary>
    ''' InfoPublicaciones starts as an empty list, so the lookup, marking and serialization methods
    ''' can iterate it straight after construction.
    ''' </summary>
    Public Sub New()

        InfoPublicaciones = New List(Of BD_SyncTerminal_InfoPublicacion)

    End Sub

    ''' <summary>
    ''' A linear scan that returns the first entry whose GUID equals sGUID, or Nothing if none does.
    ''' Under VB string equality, a Nothing GUID and an empty string compare equal.
    ''' </summary>
    Public Function InfoPublicacionPorGUID(sGUID As String) As BD_SyncTerminal_InfoPublicacion

        For Each o In Me.InfoPublicaciones
            If o.GUID = sGUID Then Return o
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' The same scan, matched on Tipo. MarcarPublicacionComoIxverenda relies on it to find the
    ''' entry it updates.
    ''' </summary>
    Public Function InfoPublicacionPorTipo(sTipo As String) As BD_SyncTerminal_InfoPublicacion

        For Each o In Me.InfoPublicaciones
            If o.Tipo = sTipo Then Return o
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Entries are keyed by publication type, so each type keeps only its latest ixverented
    ''' publication. Ixverenting a new one of the same type overwrites the GUID and date of the
    ''' entry already there.
    ''' </summary>
    Public Sub MarcarPublicacionComoIxverenda(Publicacion As BD_Publicacion)

        Dim o = Me.InfoPublicacionPorTipo(Publicacion.TipoPublicacion)

        ' A type marked for the first time gets a new entry appended to the end, so the list order
        ' follows the order in which types were first marked.
        If o Is Nothing Then

            o = New BD_SyncTerminal_InfoPublicacion
            Me.InfoPublicaciones.Add(o)

        End If

        ' Tipo is assigned even on a found entry so that the same three assignments also fill a
        ' freshly created entry.
        o.Tipo = Publicacion.TipoPublicacion
        o.GUID = Publicacion.GUID
        o.FechaPublicacion = Publicacion.FechaPublicacion

    End Sub

    Public Sub CopiarInfoPublicaciones(SyncExterna As BD_SyncTerminal)

        ' Clears this list object in place rather than replacing it, so an earlier
        ' ClonadoSuperficial copy, which shares the list, sees the new contents too. Passing Me as
        ' SyncExterna leaves the list empty, because it is cleared before it is iterated.
        Me.InfoPublicaciones.Clear()

        For Each Info In SyncExterna.InfoPublicaciones
            Me.InfoPublicaciones.Add(Info.ClonadoSuperficial)
        Next

    End Sub

    ''' <summary>
    ''' Builds one line per entry in the form Tipo | date | GUID. The / and : in the date format are
    ''' replaced by the current culture's separators, and an empty list gives an empty string.
    ''' </summary>
    Public Function InfoPublicacionesToString() As String

        Dim sRet = ""
        Dim bPrimero = True

        For Each Info In Me.InfoPublicaciones
            ' bPrimero suppresses the separator before the first line, so two entries give exactly
            ' one CrLf and there is no trailing break.
            If Not bPrimero Then sRet &= vbCrLf

            sRet &= String.Format("{0} | {1} | {2}", Info.Tipo, Info.FechaPublicacion.ToString("yyyy/MM/dd HH:mm:ss"), Info.GUID)

            bPrimero = False
        Next

        Return sRet

    End Function

    ''' <summary>
    ''' Uses the same per-entry text as InfoPublicacionesToString, but enqueues each line separately
    ''' in list order so a consumer can dequeue them one at a time.
    ''' </summary>
    Public Function InfoPublicacionesToStringQueue() As Queue(Of String)

        Dim q As New Queue(Of String)

        For Each Info In Me.InfoPublicaciones
            q.Enqueue(String.Format("{0} | {1} | {2}", Info.Tipo, Info.FechaPublicacion.ToString("yyyy/MM/dd HH:mm:ss"), Info.GUID))
        Next

        Return q

    End Function

    ''' <summary>
    ''' MemberwiseClone copies the InfoPublicaciones reference, not the list, so the clone and the
    ''' original share one list and its entries. CopiarInfoPublicaciones gives an instance its own
    ''' list, filled with each entry's ClonadoSuperficial result.
    ''' </summary>
    Public Function ClonadoSuperficial() As BD_SyncTerminal

        Return Me.MemberwiseClone()

    End Function

    ''' <summary>
    ''' Slots 0 to 11 hold the scalar fields, and slot 12 holds every publication entry nested two
    ''' levels deep.
    ''' </summary>
    Public Function Serialize() As List(Of Byte())

        Dim ret As New List(Of Byte())

        ret.Add(BitConverterLittleEndianSafe.GetBytes(Id))
        ret.Add(BitConverterStringSafe.GetBytes(Marca))
        ret.Add(BitConverterStringSafe.GetBytes(Aplicacion))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(Empresa))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(Terminal))
        ret.Add(BitConverterStringSafe.GetBytes(TerminalDescripcion))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(VersionDatos))
        ret.Add(BitConverterStringSafe.GetBytes(ID_UsuarioCliente))
        ret.Add(BitConverter.GetBytes(BaseDatosAccesoLocal))
        ret.Add(BitConverterStringSafe.GetBytes(BaseDatosID))
        ret.Add(BitConverterStringSafe.GetBytes(BaseDatosDescripcion))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(EnvioCentralUltimo))

        ' Each entry's own array list is framed into one byte array, and the list of those arrays
        ' is framed again into the single array at slot 12. Deserialize must therefore unframe
        ' twice.
        Dim q As New List(Of Byte())

        For Each o In InfoPublicaciones
            q.Add(StreamByteFraming.ListOfBytesSerialize(o.Serialize))
        Next

        ret.Add(StreamByteFraming.ListOfBytesSerialize(q))

        Return ret

    End Function

    ''' <summary>
    ''' Expects the 13-slot layout that Serialize produces; a missing slot 12 raises an out-of-range
    ''' exception.
    ''' </summary>
    Public Sub Deserialize(values As List(Of Byte()))

        Id = BitConverterLittleEndianSafe.ToInt32(values(0), 0)
        Marca = BitConverterStringSafe.GetString(values(1))
        Aplicacion = BitConverterStringSafe.GetString(values(2))
        Empresa = BitConverterLittleEndianSafe.ToInt32(values(3), 0)
        Terminal = BitConverterLittleEndianSafe.ToInt32(values(4), 0)
        TerminalDescripcion = BitConverterStringSafe.GetString(values(5))
        VersionDatos = BitConverterLittleEndianSafe.ToInt32(values(6), 0)
        ID_UsuarioCliente = BitConverterStringSafe.GetString(values(7))
        BaseDatosAccesoLocal = BitConverter.ToBoolean(values(8), 0)
        BaseDatosID = BitConverterStringSafe.GetString(values(9))
        BaseDatosDescripcion = BitConverterStringSafe.GetString(values(10))
        EnvioCentralUltimo = BitConverterLittleEndianSafe.ToDatetime(values(11), 0)
        ' Clearing first makes repeated calls replace the entries instead of adding to those
        ' already there.
        Me.InfoPublicaciones.Clear()
        Dim q = StreamByteFraming.ListOfBytesDeserialize(values(12))
        ' The outer unframe yields one array per entry, and each array is unframed again into the
        ' list that BD_SyncTerminal_InfoPublicacion.Deserialize reads.
        For Each o In q
            Dim Dto As New BD_SyncTerminal_InfoPublicacion
            Dto.Deserialize(StreamByteFraming.ListOfBytesDeserialize(o))
            Me.InfoPublicaciones.Add(Dto)
        Next

    End Sub

End Class

''' <summary>
''' The request carries four values that identify a publication, and the result carries only
''' CadenaError.
''' </summary>
Public Class CmdDTO003_CentralBorrarPublicacion
    Implements ICommandDTO

    Public Marca As String
    Public Aplicacion As String
    Public Empresa As Integer
    Public IdPublicacion As Integer

    ''' <summary>
    ''' onException fills this with an EXCEPCIÓN: prefix, and SerializeResult sends it back as the
    ''' only result slot.
    ''' </summary>
    Public CadenaError As String

    Public Function Index() As Integer Implements ICommandDTO.Index
        Return 3
    End Function

    Public Sub onException(msg As String) Implements ICommandDTO.onException

        CadenaError = "EXCEPCIÓN: " & msg

    End Sub

    ''' <summary>
    ''' Empty here and Overridable, so a derived class supplies the handling. This base version
    ''' leaves ForzarCierreConexion unchanged.
    ''' </summary>
    Public Overridable Sub Execute(ByVal ComandosDeSesion As System.Collections.Generic.Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean) Implements ICommandDTO.Execute

    End Sub

    Public Overridable Sub onSessionClosed() Implements ICommandDTO.onSessionClosed

    End Sub

    ''' <summary>
    ''' Writes four slots in the order Marca, Aplicacion, Empresa, IdPublicacion, which
    ''' DeserializeRequest reads back at indexes 0 to 3.
    ''' </summary>
    Public Function SerializeRequest() As List(Of Byte()) Implements ICommandDTO.SerializeRequest

        Dim ret As New List(Of Byte())

        ret.Add(BitConverterStringSafe.GetBytes(Marca))
        ret.Add(BitConverterStringSafe.GetBytes(Aplicacion))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(Empresa))
        ret.Add(BitConverterLittleEndianSafe.GetBytes(IdPublicacion))

        Return ret

    End Function

    Public Sub DeserializeRequest(values As List(Of Byte())) Implements ICommandDTO.DeserializeRequest

        Marca = BitConverterStringSafe.GetString(values(0))
        Aplicacion = BitConverterStringSafe.GetString(values(1))
        Empresa = BitConverterLittleEndianSafe.ToInt32(values(2), 0)
        IdPublicacion = BitConverterLittleEndianSafe.ToInt32(values(3), 0)

    End Sub

    ''' <summary>
    ''' A single-slot result, which DeserializeResult reads from index 0.
    ''' </summary>
    Public Function SerializeResult() As List(Of Byte()) Implements ICommandDTO.SerializeResult

        Dim ret As New List(Of Byte())

        ret.Add(BitConverterStringSafe.GetBytes(CadenaError))

        Return ret

    End Function

    Public Sub DeserializeResult(values As List(Of Byte())) Implements ICommandDTO.DeserializeResult

        CadenaError = BitConverterStringSafe.GetString(values(0))

    End Sub

End Class
