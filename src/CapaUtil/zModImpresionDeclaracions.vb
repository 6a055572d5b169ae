' Holds the shared support for printed designs: it maps each design kind to its file prefixes
' through a selector, lists saved .dis design files, builds product-line filters, and turns
' DataRow fields into printable text under up to three conditions. The selector can be set with
' SetDisenyosdelaAplicacion; if none is set, the first lookup creates a default one. Every lookup
' reloads the mask dictionary from the current selector. The module also holds the enums that
' describe design elements and their conditions, the paper list, AES stream helpers, SHA-256
' string hashing and millimetre-to-pixel conversion.
Imports CapaRecursos

Public Module zModImpresionDeclaracions
    Public Const VerifactuKeyCampoInfo As String = "#VeriFactu"
    ''' <summary>
    ''' Worked through ConvierteMMAPixels, this is floor(32*827/210) = 126 by floor(38*827/210) =
    ''' 149 pixels.
    ''' </summary>
    Public ReadOnly VerifactuComponenteMinSize As Size = New Size(ConvierteMMAPixels(32), ConvierteMMAPixels(38))
    ''' <summary>
    ''' Set this before the first lookup so InitMaskDisenyo uses it. Setting it later replaces the
    ''' selector, and the next lookup reloads the masks from the new one.
    ''' </summary>
    Public WriteOnly Property SetDisenyosdelaAplicacion As SelectorDisenyosBase
        Set(value As SelectorDisenyosBase)
            mSelectorDisenyosBase = value
        End Set
    End Property
    ''' <summary>
    ''' Stays Nothing until it is set through SetDisenyosdelaAplicacion or the first lookup creates
    ''' the default selector.
    ''' </summary>
    Private mSelectorDisenyosBase As SelectorDisenyosBase

#Region "Dictionary con todas las mascaras posibles"
    ''' <summary>
    ''' Keyed by design kind, and replaced as a whole on every InitMaskDisenyo call, so it never
    ''' holds entries from two selectors at once.
    ''' </summary>
    Private mDicMaskXenumMask As New Dictionary(Of enumMascaraNombreDisenyo, MascDisenyos)
    ''' <summary>
    ''' Creates the default selector only when none was set, then refetches the whole dictionary
    ''' each time. A selector swapped in between calls therefore takes effect at once, at the cost
    ''' of calling DameDisenyos on every lookup.
    ''' </summary>
    Private Sub InitMaskDisenyo()
        If mSelectorDisenyosBase Is Nothing Then
            mSelectorDisenyosBase = New ClsSelectorDisenyosTPVv31
        End If

        mDicMaskXenumMask = mSelectorDisenyosBase.DameDisenyos
    End Sub

    ''' <summary>
    ''' Searches the designs folder for files named "&lt;prefix&gt;*.dis", using the prefix of every
    ''' mask that shares the requested mask's Agrupacion. It returns bare names whose length stays
    ''' within the requested prefix length plus its allowed suffix. For example, with prefix
    ''' "TIBDRV" and a suffix size of 2, the limit is 8, so "TIBDRV01" is kept and "TIBDRV123" is
    ''' dropped. A kind missing from the dictionary makes the indexer throw KeyNotFoundException.
    ''' </summary>
    Public Function ListaNombresDisenyosGuardados(ByVal mascara As enumMascaraNombreDisenyo) As List(Of String)
        InitMaskDisenyo()
        Dim mascarasAgrupadas As IEnumerable(Of String)
        Dim infoMascara As MascDisenyos = mDicMaskXenumMask(mascara)
        ' The length limit comes from the requested mask alone and is applied to the files of
        ' every grouped prefix.
        Dim longitudMaxima As Integer = infoMascara.MascDis.Length + infoMascara.TamanyoDelSufijoAdmitido
        Dim agrupacion As String = mDicMaskXenumMask(mascara).Agrupacion
        ' The requested mask always matches its own group, so its own prefix is always searched.
        mascarasAgrupadas = mDicMaskXenumMask.Values.Where(Function(y) y.Agrupacion = agrupacion).Select(Function(x) x.MascDis)
        Dim lista As New List(Of String)
        For Each mascaraDis As String In mascarasAgrupadas
            Dim patron As String = String.Format("{0}*.dis", mascaraDis)
            Dim ficheros() As String = zClsAplicacion.RemoteFileSystem().GetFilesIO(zClsAplicacion.Rutas.Disenyos, patron, IO.SearchOption.TopDirectoryOnly)
            For Each fichero As String In ficheros
                Dim nombre As String = fichero
                ' When the path has no backslash, LastIndexOf returns -1, so the start index
                ' becomes 0 and the whole name is kept.
                nombre = nombre.Substring(nombre.LastIndexOf("\") + 1)
                ' Drops the last four characters, which are the ".dis" extension matched by the
                ' search pattern.
                nombre = nombre.Remove(nombre.Length - 4)
                If nombre.Length <= longitudMaxima Then
                    lista.Add(nombre)
                End If
            Next
        Next
        Return lista
    End Function

    ''' <summary>
    ''' Only builds the path; it does not check that the file exists.
    ''' </summary>
    Public Function PathDeNombreDisenyo(ByVal nombreDisenyo As String) As String
        Return String.Format("{0}\{1}.dis", zClsAplicacion.Rutas.Disenyos, nombreDisenyo)
    End Function

    ''' <summary>
    ''' Parses the application code as an integer and returns a "Column = 'TRUE'" filter expression
    ''' for its product line; for example, "12" gives the Comercio filter. The exception from
    ''' non-numeric text is swallowed, so such text, like any unlisted number, yields an empty
    ''' string.
    ''' </summary>
    Public Function DameFiltroPorAplicacion(ByVal strAplicacion As String) As String
        Try
            Select Case Integer.Parse(strAplicacion)
                Case 1, 3
                    Return "Hosteleria = 'TRUE'"
                Case 2, 12
                    Return "Comercio = 'TRUE'"
                Case 5
                    Return "Discoteca = 'TRUE'"
                Case 6
                    Return "Lite = 'TRUE'"
                Case 9, 19
                    Return "Panaderia = 'TRUE'"
                Case 7
                    Return "Peluqueria = 'TRUE'"
                Case 8
                    Return "TallaYColor = 'TRUE'"
            End Select
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Builds the .cds path in the general data folder from the mask's MascCDS. An unknown kind
    ''' returns the sentinel text "TIPODISEÑONOVALIDO" instead of throwing, so callers must compare
    ''' against it.
    ''' </summary>
    Public Function RutaFicheroCDS(ByVal MascaraDisenyo As enumMascaraNombreDisenyo) As String
        InitMaskDisenyo()
        If mDicMaskXenumMask.ContainsKey(MascaraDisenyo) Then
            Return String.Format("{0}\{1}.cds", zClsAplicacion.Rutas.DatosGenerales, mDicMaskXenumMask(MascaraDisenyo).MascCDS)
        Else
            Return "TIPODISEÑONOVALIDO"
        End If
    End Function

    ''' <summary>
    ''' Returns a freshly constructed MascDisenyos built from the cached entry's four fields, or
    ''' Nothing for an unknown kind.
    ''' </summary>
    Public Function DameInfoMask(ByVal MascaraDisenyo As enumMascaraNombreDisenyo) As MascDisenyos
        ' Loads the masks first, as the other lookups do.
        InitMaskDisenyo()
        If mDicMaskXenumMask.ContainsKey(MascaraDisenyo) Then
            Dim info As MascDisenyos = mDicMaskXenumMask(MascaraDisenyo)
            Return New MascDisenyos(info.MascDis, info.MascCDS, info.Agrupacion, info.TamanyoDelSufijoAdmitido)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the design file prefix, or the same "TIPODISEÑONOVALIDO" sentinel used by
    ''' RutaFicheroCDS for an unknown kind.
    ''' </summary>
    Public Function StrMascaraNombreDisenyo(ByVal MascaraDisenyo As enumMascaraNombreDisenyo) As String
        InitMaskDisenyo()
        If mDicMaskXenumMask.ContainsKey(MascaraDisenyo) Then
            Return mDicMaskXenumMask(MascaraDisenyo).MascDis
        Else
            Return "TIPODISEÑONOVALIDO"
        End If
    End Function
#End Region

    ''' <summary>
    ''' The numbering has gaps (10 and 100), so any new member must keep the existing numbers for
    ''' serialized designs to read back.
    ''' </summary>
    <Serializable()>
    Public Enum TipoElemento As Short
        IMAGEN = 0
        TEXTO = 1
        RECTANGULO = 2
        LINEA = 3
        CODIGO_BARRAS = 10
        LINEA_GUIA = 100
    End Enum

    <Serializable()>
    Public Enum enumAlineacionTexto As Short
        IZQUIERDA = 0
        DERECHA = 1
        CENTRADO = 2
    End Enum

    ''' <summary>
    ''' Each value is read by Formateador.FormateaCampo. EsZeroONull and NoEsZero test the field's
    ''' numeric value. EsEnum indexes a "|"-separated list. The ImprimirCampoAsociado pair prints
    ''' another field unless the zero test matches. The Literal pair prints text after a backslash
    ''' depending on another field's truth. Substituir replaces the text with another field when
    ''' that field is non-empty or non-zero.
    ''' </summary>
    <Serializable()>
    Public Enum enumCondicionesCamposAsociados As Long
        Nada = 0
        EsZeroONull = 1
        NoEsZero = 2
        EsEnum = 3
        ImprimirCampoAsociadoSiEsZero = 4
        ImprimirCampoAsociadoSiNoEsZero = 5
        LiteralSiCampoAsociadoEsTrueONoEsZero = 6
        LiteralSiCampoAsociadoEsFalseOEsZero = 7
        SubstituirSiCampoAsociadoNoEsCadenaVacia = 8
    End Enum
    <Serializable()>
    Public Enum enumMascaraNombreDisenyo As Short
        TIBMAT = 0            'Ticket Imagen Big Matricial
        TIBDRV = 1            'Ticket Imagen Big Driver
        TIMMAT = 2            'Ticket Imagen Medium Matriciald
        TIMDRV = 3            'Ticket Imagen Medium Driver
        FRMMAT = 4            'Factura Rectificada Matricial
        FRMDRV = 5            'Factura Rectificada Driver 
        FRAMAT = 6            'Factura Avanzada Matricial
        FRADRV = 7            'Factura Avanzada Driver ´
        COCMAT = 8            'Ticket RegaloMatric
        COCDRV = 9            'Ticket Regalo Driver
        ALBMAT = 10           'Albaran matricial
        ALBDRV = 11           'Albaran Drivere
        FREMAT = 12           'FREMAT
        FREDRV = 13           'FREDRV
        TSDMAT = 14           'Ticket Salida Digital MAT
        TSDDRV = 15           'Ticket Salida Digital Driver 
        VALMAT = 16           'Tickets VAlegs MAT
        VALDRV = 17           'Tickets VAlegs Driver
        CHRMAT = 18           'Cheque Regalo MAtricial
        CHRDRV = 19           'Cheque regalo driver
        TJPDRV = 20           'Ticket Just a PAyment
        ENCMAT = 21           'Tickets de Encargo MAtricial
        ENCDRV = 22           'Tickets de Encargo Drivere
        REMMAT = 23           'Resumen entrada mercancia MATricial
        REMDRV = 24           'Resumen entrada mercancia driver
        AVSMAT = 25           'AvisoMAT
        AVSDRV = 26           'AvisoDriver
        ATRMAT = 27           'Abono Tarjeta MATricial (Recibo de comercios)
        ATRDRV = 28           'Abono Tarjeta Driver    (Recibo de comercios)
        FSUSDRV = 29          'Ticket Seleccion Multiple Suspensa (DRIVER)
        PRTDRV = 30           'POSPagoRaporTicket DRIVER
        PEDDRV = 50           'Pedidos que no tienen driver matricial
        ALVDRV = 51           ' Albaransvalorados (Sin Precios) que no toienen drivere que sólo es matricial
        FRVDRV = 52           ' Facturas VAlorardas DRiver. Son las que se emiten desde FANCAHVALORADADndentroDEalbaran
        PREDRV = 53           ' PResupuestos  que no tienen versión driver
        RECDRV = 54           ' RECibos que no tienen versión driver
        RESDRV = 55           ' RESguardoS que no tienen versión driver
        PECDRV = 100          ' PEdidos de clientes (ECommerce)
        ALCDRV = 101          ' AlbaranES de clientes (ECommerce)
        ENTDRV = 150          ' ENtradas de espectaculos
        CONDRV = 151          ' CONciertos
        GRPDRV = 152          ' Agrupaciones
        GRPMAT = 153          ' Agrupaciones
        BONMAT = 160
        BONDRV = 161          ' Bonos rellenables
        MONMAT = 162         ' Monedas
        MONDRV = 163        ' Monedas
        ReservasTicketAbono = 901 ' named by the kitchen display's (Cocina) designer launcher; no design of its own here
        RECOCITAPELHTML = 200      'RECordatorio Old  Cita PELuquería Html Para Correo Electrónico
        ALTACLHTML = 201        'ALta  Telemática CLiente Html Para Correo Electrónico
        ENVIODOCUMENTOHTML = 210        'ENviO DOcumento Html Para Correo Electrónico
        AVISORESERVALISTAESPERA = 300
        HOTEL_FACTURA = 500         ' FActura Hotel
        HOTEL_BIENVENIDA = 501      'Cupón de Bienvenida 
        HOTEL_TRANSFER_ENT = 502    'Recordatorio TransFER (Entrada)
        HOTEL_TRANSFER_SAL = 503    'Recordatorio TransFER (Salida)
        HOTEL_FICHAPOL = 504
        HOTEL_INFORMERESERVA_HTML = 505
        HOTEL_BIENVENIDA_EXTENDIDO = 506
        HOTEL_COMPROBANTE_ENTREGA_CUENTA = 507
        HOTEL_HTML_INFORESERVA_CONFIRMADA = 550
        ' Masks FormDisenyo and FormCampoAsociado name that had no member:
        TMESPEC = 600
        TIPDRV = 601
        PMODRV = 602
        EMPDRV = 603
        TPAVALRV = 604
        REMESRV = 605
        ' Masks of the report layouts DesignSelectionForm lists (kinds 1 to 30, its matricial and
        ' driver lists); no selector holds their file prefixes yet:
        disenyosCabeceraGrid = 700
        disenyosLineasGrid = 701
        disenyosFsif = 702
        disenyosFsff = 703
        disenyosFaif = 704
        disenyosFaff = 705
        disenyosTickPedidosManipulador = 706
        disenyosTickPedManipuladorCocina = 707
        disenyoFacturasClientesCab = 708
        disenyoFacturasClientesColumna = 709
        disenyoFacturasClientesCabArts = 710
        disenyoFacturasClientesColumnaArts = 711
        disenyoNotasEntrada = 712
        disenyosReparto = 713
        disenyoFactura = 714
        disenyoTKFactura = 715
        disenyosInformeTPV = 716
        disenyosMovCaja = 717
        disenyosMovCajaEstandar = 718
        disenyos = 719
        disenyosCliente = 720
        disenyosProveedor = 721
        disenyosPrf = 722
        disenyosNveh = 723
        disenyosCveh = 724
        disenyosHistoricos = 725
        disenyosHistoricosformat = 726
        disenyosMenuMod = 727
        disenyosMenuModformat = 728
        disenyosPTR = 729
        disenyoCliCatalogo = 730
        disenyoRegaloridFormat = 731
        disenyoRegaloridColFormat = 732
        disenyoADSFormat = 733
        disenyoADSColFormat = 734
        disenyoAPFormat = 735
        disenyoAPColFormat = 736
        disenyoEstrategyformat = 737
        disenyoEstrategyColFormat = 738
        disenyoRuleta = 739
        disenyoPresupuestosTPV = 740
        ' Design kinds the shipment screen (ShipmentDataForm) sends; no selector holds their masks:
        eActivosMatriz = 741
        eActivosTermico = 742
        eInventarioMatriz = 743
        eInventarioTermico = 744
        ePeticionStockMatriz = 745
        ePeticionStockTermico = 746
    End Enum

    ''' <summary>
    ''' The value 6 is not used; members keep explicit numbers, so stored values stay valid.
    ''' </summary>
    Public Enum enumTipoCondicion As Short
        Igual = 0
        Diferente = 1
        MayorOIgual = 2
        MenorOIgual = 3
        Mayor = 4
        Menor = 5
        EmpiezaPor = 7
        NoEmpiezaPor = 8
        AcabaPor = 9
        NoAcabaPor = 10
        Contiene = 11
        NoContiene = 12
    End Enum

    <Serializable()>
    Public Enum enumTipoMultiline As Byte
        NoMultiLine = 0
        MultiLine = 1
        MultiLineAutomatico = 2
        Rft = 3
    End Enum

#Region "Enums y clases para encriptar y crear MD5 de un stream"

    ''' <summary>
    ''' Every transform is built from the same fixed key and IV, read as ASCII bytes, so data
    ''' encrypted through DameEncriptador can be read back through DameDesencriptador.
    ''' </summary>
    Public Class Crypto
        Private Shared ReadOnly _key() As Byte = System.Text.Encoding.ASCII.GetBytes("PLACEHOLDER_KEY_24BYTES!")
        Private Shared ReadOnly _iv() As Byte = System.Text.Encoding.ASCII.GetBytes("PLACEHOLDER_IV16")
        ''' <summary>
        ''' A single shared instance serves both directions; the key and IV are passed on each
        ''' Create call rather than taken from the instance.
        ''' </summary>
        Private Shared ReadOnly aes As New System.Security.Cryptography.RijndaelManaged

        Public Shared Function DameDesencriptador() As System.Security.Cryptography.RijndaelManagedTransform
            Return DirectCast(aes.CreateDecryptor(_key, _iv), System.Security.Cryptography.RijndaelManagedTransform)
        End Function
        Public Shared Function DameEncriptador() As System.Security.Cryptography.RijndaelManagedTransform
            Return DirectCast(aes.CreateEncryptor(_key, _iv), System.Security.Cryptography.RijndaelManagedTransform)
        End Function
        ''' <summary>
        ''' In write mode the caller writes plaintext, and ciphertext goes to the wrapped stream.
        ''' The last padded block is written only when the CryptoStream is flushed with
        ''' FlushFinalBlock or disposed.
        ''' </summary>
        Public Shared Function DameCryptoStreamEncriptador(ByVal stream As IO.Stream) As System.Security.Cryptography.CryptoStream
            Return New System.Security.Cryptography.CryptoStream(stream, DameEncriptador(), System.Security.Cryptography.CryptoStreamMode.Write)
        End Function
        ''' <summary>
        ''' In read mode, reading from the returned stream yields the decrypted bytes of the wrapped
        ''' stream.
        ''' </summary>
        Public Shared Function DameCryptoStreamDesencriptador(ByVal stream As IO.Stream) As System.Security.Cryptography.CryptoStream
            Return New System.Security.Cryptography.CryptoStream(stream, DameDesencriptador, System.Security.Cryptography.CryptoStreamMode.Read)
        End Function
    End Class

    ''' <summary>
    ''' Hashes the UTF-8 bytes of a string with SHA-256 and returns Base64 text of 44 characters.
    ''' ValidarHashCadena recomputes that text and compares it case-sensitively with the stored
    ''' text.
    ''' </summary>
    Public Class RenverelHasher
        Public Shared Function HashCadena(ByVal stringtohash As String) As String
            Dim sha As New System.Security.Cryptography.SHA256Managed
            Return Convert.ToBase64String(sha.ComputeHash(System.Text.Encoding.UTF8.GetBytes(stringtohash)))
        End Function
        Public Shared Function ValidarHashCadena(ByVal stringToVerify As String, ByVal StringHashed As String) As Boolean
            Dim sha As New System.Security.Cryptography.SHA256Managed
            Return Convert.ToBase64String(sha.ComputeHash(System.Text.Encoding.UTF8.GetBytes(stringToVerify))) = StringHashed
        End Function
    End Class

    ''' <summary>
    ''' Builds the paper choices as a BindingList so they can be bound to a list control. Four
    ''' entries are always present: a translated entry 210 mm wide with height 0, A4, A5 and A5
    ''' landscape. Two more translated entries with height 0 are added for narrower paper.
    ''' </summary>
    Public Class PapelesDefinidos
        Private m_ListaPapeles As System.ComponentModel.BindingList(Of Papel)

        Public Sub New(ByVal mascara As enumMascaraNombreDisenyo)
            m_ListaPapeles = New System.ComponentModel.BindingList(Of Papel)
            m_ListaPapeles.Add(New Papel(Traducs.Traducs.Traduc(10819), New Size(210, 0)))
            m_ListaPapeles.Add(New Papel("A4", New Size(210, 297)))
            m_ListaPapeles.Add(New Papel("A5", New Size(148, 210)))
            m_ListaPapeles.Add(New Papel("A5 Hor", New Size(210, 148)))
            ' For example, TIBDRV (1) gets six papers, while HOTEL_FACTURA (500) gets only the
            ' first four.
            If mascara < 500 Then
                m_ListaPapeles.Add(New Papel(Traducs.Traducs.Traduc(10820), New Size(80, 0)))
                m_ListaPapeles.Add(New Papel(Traducs.Traducs.Traduc(10821), New Size(57, 0)))
            End If
        End Sub

        Public ReadOnly Property ListaPapeles As System.ComponentModel.BindingList(Of Papel)
            Get
                Return m_ListaPapeles
            End Get
        End Property

        ''' <summary>
        ''' Holds a paper name and its size in millimetres. The parameterless constructor leaves the
        ''' name Nothing and the size 0 by 0. RespetarAlturaPie is never set by either constructor,
        ''' so it starts False.
        ''' </summary>
        <Serializable()>
        <System.ComponentModel.DefaultBindingProperty("Nombre")>
        Public Class Papel
            Private m_Nombre As String
            Private m_TamanyoEnMM As Size
            Private m_RespetarAlturaPie As Boolean

            Public Sub New()
            End Sub

            Public Sub New(ByVal nuevoNombre As String, ByVal tamanyoMM As Size)
                m_Nombre = nuevoNombre
                m_TamanyoEnMM = tamanyoMM
            End Sub

            <System.ComponentModel.Bindable(True)>
            Public Property TamanyoEnMM As Size
                Get
                    Return m_TamanyoEnMM
                End Get
                Set(value As Size)
                    m_TamanyoEnMM = value
                End Set
            End Property

            <System.ComponentModel.Bindable(True)>
            Public Property Nombre As String
                Get
                    Return m_Nombre
                End Get
                Set(value As String)
                    m_Nombre = value
                End Set
            End Property

            Public Property AnchuraPapel As Integer
                Get
                    Return m_TamanyoEnMM.Width
                End Get
                Set(value As Integer)
                    ' The width is written on the Size field itself; because Size is a structure,
                    ' writing through a property copy would be lost.
                    m_TamanyoEnMM.Width = value
                End Set
            End Property

            Public Property AlturaPapel As Integer
                Get
                    Return m_TamanyoEnMM.Height
                End Get
                Set(value As Integer)
                    m_TamanyoEnMM.Height = value
                End Set
            End Property

            <System.ComponentModel.Bindable(True)>
            Public Property RespetarAlturaPie As Boolean
                Get
                    Return m_RespetarAlturaPie
                End Get
                Set(value As Boolean)
                    m_RespetarAlturaPie = value
                End Set
            End Property
        End Class
    End Class

    Public Class Formateador
        ''' <summary>
        ''' Derives the printed width from a format string. Empty gives 0, and a plain integer such
        ''' as "8" gives 8. Without a colon, the rest after the first character is parsed. With a
        ''' colon, a leading "N" plus one digit is dropped, and an empty remainder takes its width
        ''' from the pattern: ":0.00" gives 4, and ":0.00;-0.00" gives the larger section length, 5.
        ''' Otherwise the number after the first character is used, so ",10:0.00" gives 10. Anything
        ''' unparseable, including an exception, gives -1.
        ''' </summary>
        Public Shared Function CaracteresFormato(ByVal Formato As String) As Integer
            Try
                If String.IsNullOrEmpty(Formato) Then
                    Return 0
                End If
                Dim numero As Integer
                If Integer.TryParse(Formato, numero) Then
                    Return numero
                End If
                ' Splitting at the first colon only keeps any colons inside the pattern in the
                ' second part.
                Dim partes() As String = Formato.Split(":".ToCharArray(), 2)
                If partes.Length = 1 Then
                    ' With no colon this is the whole format, so a one-character format becomes ""
                    ' here and ends as -1.
                    If Integer.TryParse(partes(0).Substring(1), numero) Then
                        Return numero
                    End If
                    Return -1
                End If
                If partes.Length <> 2 Then
                    Return -1
                End If
                If partes(0).StartsWith("N") Then
                    ' Substring(2) on a bare "N" throws, and the Catch turns that into -1.
                    partes(0) = partes(0).Substring(2)
                End If
                If String.IsNullOrEmpty(partes(0)) Then
                    ' More than two ";" sections give -1, so three-section patterns are not sized.
                    Dim secciones() As String = partes(1).Split(";"c)
                    If secciones.Length = 1 Then
                        Return partes(1).Length
                    End If
                    If secciones.Length = 2 Then
                        Return Math.Max(secciones(0).Length, secciones(1).Length)
                    End If
                    Return -1
                End If
                If Integer.TryParse(partes(0).Substring(1), numero) Then
                    Return numero
                End If
            Catch ex As Exception
            End Try
            Return -1
        End Function

        ''' <summary>
        ''' Treats a colon followed by #, 0 or a decimal point as a numeric pattern; for example,
        ''' "N2:#,##0.00" is numeric and ":dd/MM/yyyy" is not. A null format throws.
        ''' </summary>
        Public Shared Function EsNumerico(ByVal StrFormato As String) As Boolean
            Return StrFormato.Contains(":#") OrElse StrFormato.Contains(":0") OrElse StrFormato.Contains(":.0") OrElse StrFormato.Contains(":.#")
        End Function

        ''' <summary>
        ''' Formats one field of the row for a print element. With no row it returns a "#"
        ''' placeholder of the format's width, and a field that cannot be read gives the same
        ''' placeholder. The raw value is then formatted by type, after which up to three
        ''' conditions, applied in turn, may overwrite the text. A later condition can replace what
        ''' an earlier one produced.
        ''' </summary>
        Public Shared Function FormateaCampo(ByVal dr As DataRow, ByVal Elemento As zIImpresionElementos) As String
            Dim literalVerdadero As Boolean
            Dim resultado As String = Nothing
            Dim formato As String = Elemento.zFormatoTextoAsociado
            Dim caracteres As Integer = CaracteresFormato(formato)
            ' A width of -1 means the format could not be sized, so nothing is printed.
            If caracteres = -1 Then
                Return ""
            ElseIf dr Is Nothing Then
                Return New String("#"c, caracteres)
            End If

            Dim valor As Object
            Try
                valor = dr(Elemento.zKeyCampoAsociado.Trim())
            Catch ex As Exception
                Return New String("#"c, caracteres)
            End Try

            ' Each condition may fill at most one of the three slots; a repeat makes Add throw
            ' here, outside any Try, so the exception reaches the caller.
            Dim condiciones As New Dictionary(Of enumCondicionesCamposAsociados, String)
            If Elemento.zCondicion1 <> enumCondicionesCamposAsociados.Nada Then
                condiciones.Add(Elemento.zCondicion1, Elemento.zResultado1)
            End If
            If Elemento.zCondicion2 <> enumCondicionesCamposAsociados.Nada Then
                condiciones.Add(Elemento.zCondicion2, Elemento.zResultado2)
            End If
            If Elemento.zCondicion3 <> enumCondicionesCamposAsociados.Nada Then
                condiciones.Add(Elemento.zCondicion3, Elemento.zResultado3)
            End If

            ' For a null field only EsZeroONull applies, and its text is cut to the width. For
            ' example, width 4 and "Gratis" give "Grat"; an empty format (width 0) cuts it to "".
            If IsDBNull(valor) Then
                For Each condicion As enumCondicionesCamposAsociados In condiciones.Keys
                    If condicion = enumCondicionesCamposAsociados.EsZeroONull Then
                        resultado = condiciones(condicion)
                        If caracteres < resultado.Length Then
                            Return resultado.Substring(0, caracteres)
                        End If
                        Return resultado
                    End If
                Next
                Return ""
            End If

            Try
                Dim decimalesVisibles As Integer = -1
                ' The digit after "N" is the number of visible decimals; for example, "N2:0.00"
                ' gives 2 and leaves ":0.00", which is wrapped below as "{0:0.00}". An alignment
                ' such as ",10:0.00" becomes "{0,10:0.00}".
                If formato.StartsWith("N") Then
                    Integer.TryParse(formato.TrimStart("N"c).Substring(0, 1), decimalesVisibles)
                    formato = formato.Substring(2)
                End If
                formato = "{0" & formato & "}"
                ' -1 marks a value with no numeric meaning, such as text or a date; it counts as
                ' non-zero in the checks below.
                Dim valorNumerico As Decimal = -1D
                If TypeOf valor Is Decimal Then
                    valorNumerico = CDec(valor)
                    Dim cadenaValor As String = valorNumerico.ToString()
                    If caracteres > 0 Then
                        ' The value's text is cut to the width before formatting, so digits are
                        ' dropped rather than rounded. For example, width 4 and 123.456 keep "123"
                        ' and the separator, which parses back as 123.
                        cadenaValor = cadenaValor.Substring(0, Math.Min(caracteres, cadenaValor.Length))
                    End If
                    resultado = String.Format(formato, Decimal.Parse(cadenaValor))
                    If decimalesVisibles > 0 Then
                        Dim partes() As String = resultado.Split(New String() {System.Windows.Forms.Application.CurrentCulture.NumberFormat.NumberDecimalSeparator}, StringSplitOptions.None)
                        If partes.Length = 1 Then
                            Dim longitud As Integer = Math.Min(partes(0).Length + decimalesVisibles + 1, resultado.Length)
                            resultado = partes(0).PadRight(longitud)
                        ElseIf partes.Length = 2 Then
                            ' Trailing decimal zeros become spaces so columns stay aligned; for
                            ' example, "12.50" with 2 visible decimals becomes "12.5 ".
                            partes(1) = partes(1).TrimEnd("0"c).PadRight(decimalesVisibles)
                            resultado = String.Join(System.Windows.Forms.Application.CurrentCulture.NumberFormat.NumberDecimalSeparator, partes)
                        End If
                    End If
                ElseIf TypeOf valor Is String Then
                    ' Text is printed as it is, with no format and no cut to the width.
                    resultado = CStr(valor)
                ElseIf TypeOf valor Is Integer OrElse TypeOf valor Is Short OrElse TypeOf valor Is Int32 OrElse TypeOf valor Is Long Then
                    Dim valorEntero As Long = CLng(valor)
                    resultado = String.Format(formato, valorEntero)
                    valorNumerico = CDec(valor)
                ElseIf TypeOf valor Is DateTime Then
                    ' The database's minimum date stands for no date and prints empty.
                    If CDate(valor) = zSQL.FechaMinima() Then
                        resultado = ""
                    Else
                        resultado = String.Format(formato, CDate(valor))
                    End If
                ElseIf TypeOf valor Is Boolean Then
                    ' A Boolean produces no text here; only its 1 or 0 value feeds the conditions,
                    ' so without a matching condition the result stays Nothing.
                    If CBool(valor) Then
                        valorNumerico = 1D
                    Else
                        valorNumerico = 0D
                    End If
                End If

                For Each condicion As enumCondicionesCamposAsociados In condiciones.Keys
                    Select Case condicion
                        Case enumCondicionesCamposAsociados.Nada

                        Case enumCondicionesCamposAsociados.EsZeroONull
                            If valorNumerico = 0D Then
                                resultado = condiciones(condicion)
                            End If

                        Case enumCondicionesCamposAsociados.NoEsZero
                            If valorNumerico <> 0D Then
                                resultado = condiciones(condicion)
                            Else
                                resultado = ""
                            End If

                        Case enumCondicionesCamposAsociados.EsEnum
                            Dim opciones() As String = condiciones(condicion).Split("|"c)
                            ' For example, the list "No|Sí|Parcial" with value 1 prints "Sí"; a
                            ' value outside the list leaves the earlier text unchanged.
                            If valorNumerico >= 0D AndAlso valorNumerico < opciones.Length Then
                                resultado = opciones(CInt(valorNumerico))
                            End If

                        Case enumCondicionesCamposAsociados.ImprimirCampoAsociadoSiEsZero, enumCondicionesCamposAsociados.ImprimirCampoAsociadoSiNoEsZero
                            If (valorNumerico = 0D And condicion = enumCondicionesCamposAsociados.ImprimirCampoAsociadoSiEsZero) OrElse (valorNumerico <> 0D And condicion = enumCondicionesCamposAsociados.ImprimirCampoAsociadoSiNoEsZero) Then
                                resultado = ""
                            Else
                                ' The condition text names the field to print, either "Field" in
                                ' the same row or "Table|Field", which is read from the first row
                                ' of that table in the row's DataSet.
                                Dim camposAsociados() As String = condiciones(condicion).Trim().Split("|"c)
                                Dim valorAsociado As Object = Nothing
                                If camposAsociados.Length = 1 Then
                                    valorAsociado = dr(condiciones(condicion).Trim())
                                Else
                                    valorAsociado = If(dr.Table.DataSet IsNot Nothing, dr.Table.DataSet.Tables(camposAsociados(0)).Rows(0)(camposAsociados(1)), "")
                                End If
                                If TypeOf valorAsociado Is Decimal Then
                                    valorNumerico = CDec(valorAsociado)
                                    Dim cadenaAsociada As String = valorNumerico.ToString()
                                    If caracteres > 0 Then
                                        cadenaAsociada = cadenaAsociada.Substring(0, Math.Min(caracteres, cadenaAsociada.Length))
                                    End If
                                    resultado = String.Format(formato, Decimal.Parse(cadenaAsociada))
                                ElseIf TypeOf valorAsociado Is String Then
                                    resultado = CStr(valorAsociado)
                                    ' Changes the element's alignment as a side effect, so any
                                    ' later use of this element prints left-aligned.
                                    Elemento.zAlineacionTexto = enumAlineacionTexto.IZQUIERDA
                                End If
                            End If

                        Case enumCondicionesCamposAsociados.LiteralSiCampoAsociadoEsTrueONoEsZero, enumCondicionesCamposAsociados.LiteralSiCampoAsociadoEsFalseOEsZero
                            Dim campoLiteral As String = condiciones(condicion).Trim()
                            Dim literal As String = ""
                            ' The text takes the form "Field\Literal". Without a backslash the
                            ' literal stays "", and the whole text is used as the field name.
                            Dim partesLiteral() As String = campoLiteral.Split("\"c)
                            If partesLiteral.Length = 2 Then
                                campoLiteral = partesLiteral(0).Trim()
                                literal = partesLiteral(1)
                            End If
                            Dim valorCondicion As Object = Nothing
                            Dim camposCondicion() As String = campoLiteral.Trim().Split("|"c)
                            If camposCondicion.Length = 1 Then
                                valorCondicion = dr(campoLiteral)
                            Else
                                valorCondicion = If(dr.Table.DataSet IsNot Nothing, dr.Table.DataSet.Tables(camposCondicion(0)).Rows(0)(camposCondicion(1)), "")
                            End If
                            literalVerdadero = False
                            If TypeOf valorCondicion Is Decimal Then
                                ' A value counts as true when it is a non-zero number, True, or a
                                ' non-empty string; any other type counts as false.
                                literalVerdadero = CDec(valorCondicion) <> 0D
                            ElseIf TypeOf valorCondicion Is Boolean Then
                                literalVerdadero = CBool(valorCondicion)
                            ElseIf TypeOf valorCondicion Is Integer OrElse TypeOf valorCondicion Is Short OrElse TypeOf valorCondicion Is Int32 OrElse TypeOf valorCondicion Is Long Then
                                literalVerdadero = CDec(valorCondicion) <> 0D
                            ElseIf TypeOf valorCondicion Is String Then
                                literalVerdadero = Not String.IsNullOrEmpty(CStr(valorCondicion))
                            End If
                            If (Not literalVerdadero And condicion = enumCondicionesCamposAsociados.LiteralSiCampoAsociadoEsFalseOEsZero) OrElse (literalVerdadero And condicion = enumCondicionesCamposAsociados.LiteralSiCampoAsociadoEsTrueONoEsZero) Then
                                resultado = literal
                            End If

                        Case enumCondicionesCamposAsociados.SubstituirSiCampoAsociadoNoEsCadenaVacia
                            Dim campoSustituto As String = condiciones(condicion).Trim()
                            Dim valorSustituto As Object
                            Dim camposSustituto() As String = campoSustituto.Trim().Split("|"c)
                            If camposSustituto.Length = 1 Then
                                valorSustituto = dr(campoSustituto)
                            Else
                                valorSustituto = If(dr.Table.DataSet IsNot Nothing, dr.Table.DataSet.Tables(camposSustituto(0)).Rows(0)(camposSustituto(1)), "")
                            End If
                            ' Only a non-empty string or a non-zero decimal replaces the text; any
                            ' other value leaves it as it is.
                            If TypeOf valorSustituto Is String Then
                                Dim cadenaSustituta As String = CStr(valorSustituto)
                                If cadenaSustituta <> "" Then
                                    resultado = cadenaSustituta
                                End If
                            ElseIf TypeOf valorSustituto Is Decimal Then
                                Dim decimalSustituto As Decimal = CDec(valorSustituto)
                                If decimalSustituto <> 0D Then
                                    resultado = String.Format(formato, decimalSustituto)
                                End If
                            End If
                    End Select
                Next
                Return resultado
            Catch ex As Exception
                ' Any failure in formatting or conditions, such as a missing associated column or
                ' table, prints the "#" placeholder of the format's width.
                Return New String("#"c, caracteres)
            End Try
        End Function

        Public Shared Function FormateaMetrologicoPeso(ByVal dec As Decimal) As String
            ' The decimals come from the metrology settings, right-aligned to 6 characters; for
            ' example, 3 decimals turn 1.5 into " 1.500".
            Return String.Format("{0,6:0." & New String("0"c, Perifericos.zMetrologia.DecimalesPeso) & "}", dec)
        End Function

        Public Shared Function FormateaMetrologicoPrecio(ByVal dec As Decimal) As String
            Dim formatoPrecio As String
            ' With no currency decimals the price is rounded to a whole number, still padded to 6
            ' characters.
            If Perifericos.zMetrologia.DecimalesMoneda > 0 Then
                formatoPrecio = "{0,6:0." & New String("0"c, Perifericos.zMetrologia.DecimalesMoneda) & "}"
            Else
                formatoPrecio = "{0,6:0}"
            End If
            Return String.Format(formatoPrecio, dec)
        End Function

        Public Shared Function FormateaMetrologicoUnidad(ByVal dec As Decimal) As String
            ' Rounds to a whole number with no padding.
            Return String.Format("{0:0}", dec)
        End Function

        ''' <summary>
        ''' Builds two texts from size and colour rows. Both builders are emptied first. The
        ''' concatenation gets "Uds&lt;D1_D2_D3&gt; " per row. The grouping gets one line per run of
        ''' consecutive rows with the same numeric D1, written as total units, "/", the D1
        ''' description, then the "Uds&lt;D2_D3&gt; " details in parentheses.
        ''' </summary>
        Public Shared Sub FormateaTallasYColores(ByVal DrsTyCOrigen() As DataRow, ByRef sbTyCConcatenacion As System.Text.StringBuilder, ByRef SbTycAgrupacion As System.Text.StringBuilder)
            sbTyCConcatenacion.Remove(0, sbTyCConcatenacion.Length)
            SbTycAgrupacion.Remove(0, SbTycAgrupacion.Length)
            ' For example, with D1 values 5, 5 and 7 for the rows (2, Rojo, M), (3, Rojo, L) and
            ' (1, Azul, M), the grouping becomes "5/Rojo(2<M> 3<L>) " and then, on a new line,
            ' "1/Azul(1<M>) ". Rows with the same D1 that are not next to each other form separate
            ' groups.
            If DrsTyCOrigen.Length <> 0 Then
                Dim sbDetalle As New System.Text.StringBuilder
                Dim totalUnidades As Decimal
                totalUnidades = 0D
                Dim filaActual As DataRow = Nothing
                Dim filaAnterior As DataRow = Nothing
                filaAnterior = DrsTyCOrigen(0)
                For Each filaActual In DrsTyCOrigen
                    sbTyCConcatenacion.AppendFormat("{0:####0}<", filaActual("Uds"))
                    If Not IsDBNull(filaActual("D1_Descripcion")) Then
                        sbTyCConcatenacion.AppendFormat("{0}", filaActual("D1_Descripcion"))
                    End If
                    Dim detalle As String = ""
                    If Not IsDBNull(filaActual("D2_Descripcion")) Then
                        sbTyCConcatenacion.AppendFormat("_{0}", filaActual("D2_Descripcion"))
                        detalle = filaActual("D2_Descripcion").ToString()
                    End If
                    If Not IsDBNull(filaActual("D3_Descripcion")) Then
                        sbTyCConcatenacion.AppendFormat("_{0}", filaActual("D3_Descripcion"))
                        If detalle.Length > 0 Then
                            detalle &= "_"
                        End If
                        detalle &= filaActual("D3_Descripcion").ToString()
                    End If
                    sbTyCConcatenacion.Append("> ")
                    Dim unidades As Decimal = CDec(filaActual("Uds"))
                    If Not String.IsNullOrEmpty(detalle) Then
                        detalle = String.Format("{0:####0}<{1}> ", unidades, detalle)
                    End If
                    ' D1 is read with CDec, so it must hold a non-null number on every row.
                    If filaAnterior Is Nothing OrElse CDec(filaAnterior("D1")) = CDec(filaActual("D1")) Then
                        totalUnidades = totalUnidades + unidades
                    Else
                        ' A group is written only once the next D1 differs, which is why the last
                        ' group is written after the loop.
                        SbTycAgrupacion.AppendFormat("{0:####0}/{1}", totalUnidades, filaAnterior("D1_Descripcion").ToString())
                        If sbDetalle.Length > 0 Then
                            SbTycAgrupacion.AppendFormat("({0}) ", sbDetalle.ToString().TrimEnd())
                            sbDetalle.Remove(0, sbDetalle.Length)
                        End If
                        SbTycAgrupacion.AppendLine()
                        totalUnidades = unidades
                    End If
                    ' When a row has neither D2 nor D3 the detail is empty, and a group made only
                    ' of such rows gets no parentheses.
                    sbDetalle.Append(detalle)
                    filaAnterior = filaActual
                Next
                SbTycAgrupacion.AppendFormat("{0:####0}/{1}", totalUnidades, filaAnterior("D1_Descripcion").ToString())
                If sbDetalle.Length > 0 Then
                    SbTycAgrupacion.AppendFormat("({0}) ", sbDetalle.ToString().TrimEnd())
                End If
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Maps 210 mm to 827 pixels and floors the result; for example, 32 mm gives floor(126.02) =
    ''' 126.
    ''' </summary>
    Public Function ConvierteMMAPixels(ByVal AlturaEnMM As Integer) As Integer
        Return CInt(Math.Floor((AlturaEnMM * 827 / 210)))
    End Function
#End Region

End Module
