Imports System.Xml.Linq

''' <summary>
''' The installation's application options, read once from AppConfig.xml in the application's data
''' folder: one element per option, &lt;Opcion Clave="Grupo.Nombre" Valor="..."/&gt;. An option the file
''' does not hold (or no file) keeps its default: off, zero or empty.
''' </summary>
Public Class AppConfig

    ''' <summary>
    ''' Holds the parsed file once loaded and stays Nothing until the first read. Nothing ever
    ''' resets it, so edits to the file after that first read are not seen while the process runs.
    ''' </summary>
    Private Shared _opciones As Dictionary(Of String, String)
    ''' <summary>
    ''' Lock object shared by every reader of Opciones. It makes the test for Nothing and the
    ''' filling of the dictionary one step, so two threads arriving together on first use build it
    ''' only once.
    ''' </summary>
    Private Shared ReadOnly _bloqueo As New Object

    Public Const NombreFichero As String = "AppConfig.xml"

    ''' <summary>
    ''' The options of the file (keys compared without case), read on first use.
    ''' </summary>
    Private Shared ReadOnly Property Opciones As Dictionary(Of String, String)
        Get
            ' Every access takes the lock, not just the first. After loading, the block only
            ' returns the cached dictionary, which nothing here modifies again.
            SyncLock _bloqueo
                If _opciones Is Nothing Then
                    ' The dictionary is assigned before the file is read. If XDocument.Load or the
                    ' loop throws, the exception reaches the caller, but later reads find a
                    ' non-Nothing dictionary and return whatever was filled, without trying the
                    ' file again.
                    _opciones = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                    ' The file is looked for only in the application's data folder, under the
                    ' fixed name AppConfig.xml.
                    Dim Ruta As String = IO.Path.Combine(CapaUtil.zClsAplicacion.Rutas.DatosAplicacion, NombreFichero)
                    ' With no file the dictionary stays empty, so every getter below falls back to
                    ' its default.
                    If IO.File.Exists(Ruta) Then
                        ' Only direct children of the root named exactly Opcion are read (XML
                        ' names are case-sensitive). The root's own name is not checked, and other
                        ' elements are ignored.
                        For Each Opcion As XElement In XDocument.Load(Ruta).Root.Elements("Opcion")
                            ' CStr on an XAttribute gives Nothing when the attribute is missing. A
                            ' missing Valor stores Nothing, which Texto returns just as for an
                            ' absent option. A repeated key (also one differing only in case) is
                            ' overwritten, so the last element in the file wins.
                            _opciones(CStr(Opcion.Attribute("Clave"))) = CStr(Opcion.Attribute("Valor"))
                        Next
                    End If
                End If
                ' Returning from inside SyncLock still releases the lock.
                Return _opciones
            End SyncLock
        End Get
    End Property

    ''' <summary>
    ''' The text of an option, or Nothing when the file does not hold it.
    ''' </summary>
    Friend Shared Function Texto(ByVal Clave As String) As String
        ' Stays Nothing when TryGetValue finds no entry, which every getter reads as "use the
        ' default".
        Dim Valor As String = Nothing
        ' Each call goes through Opciones, so the first call of any getter in the program triggers
        ' the file load.
        Opciones.TryGetValue(Clave, Valor)
        Return Valor
    End Function


    ''' <summary>
    ''' The article and payment codes the documents use for their special lines.
    ''' </summary>
    Public Class Codigos
        ''' <summary>
        ''' Parsed again on each access, never cached. Invariant culture means "12.5" reads as 12.5
        ''' whatever the machine's regional settings; a value that is not a number throws
        ''' FormatException from the getter.
        ''' </summary>
        Public Shared ReadOnly Property ArticuloTexto As Decimal
            Get
                Dim Valor As String = Texto("Codigos.ArticuloTexto")
                If Valor Is Nothing Then Return 0D
                Return Decimal.Parse(Valor, Globalization.CultureInfo.InvariantCulture)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as ArticuloTexto: absent gives 0, present goes through Decimal.Parse with
        ''' invariant culture.
        ''' </summary>
        Public Shared ReadOnly Property ArticuloMantenimiento As Decimal
            Get
                Dim Valor As String = Texto("Codigos.ArticuloMantenimiento")
                If Valor Is Nothing Then Return 0D
                Return Decimal.Parse(Valor, Globalization.CultureInfo.InvariantCulture)
            End Get
        End Property
        ''' <summary>
        ''' A payment code rather than an article code, read the same way; 0 when the file omits it.
        ''' </summary>
        Public Shared ReadOnly Property FormaPagoTarjeta As Decimal
            Get
                Dim Valor As String = Texto("Codigos.FormaPagoTarjeta")
                If Valor Is Nothing Then Return 0D
                Return Decimal.Parse(Valor, Globalization.CultureInfo.InvariantCulture)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The socket servers of type 3 listen with SSL when this option is on.
    ''' </summary>
    Public Class Current
        ''' <summary>
        ''' Boolean.Parse accepts "True" or "false" in any case, with surrounding spaces, but throws
        ''' FormatException for "1" or "yes". So a present but badly written value fails on each
        ''' read instead of falling back to off.
        ''' </summary>
        Public Shared ReadOnly Property UseSecureSockets As Boolean
            Get
                Dim Valor As String = Texto("Current.UseSecureSockets")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        ''' <summary>
        ''' The quick orders screen shows its print button when this option is on.
        ''' </summary>
        Public Shared ReadOnly Property ShowExtraButton As Boolean
            Get
                ' Same read as UseSecureSockets: off when absent, otherwise Boolean.Parse on every
                ' call.
                Dim Valor As String = Texto("Current.ShowExtraButton")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds the option Pickings.AllowPendingItems, off unless the file sets it to a text
    ''' Boolean.Parse reads as true.
    ''' </summary>
    Public Class Pickings
        Public Shared ReadOnly Property AllowPendingItems As Boolean
            Get
                Dim Valor As String = Texto("Pickings.AllowPendingItems")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds the option ImportOptions.AllowTyCOverwrite, read like the other switches.
    ''' </summary>
    Public Class ImportOptions
        Public Shared ReadOnly Property AllowTyCOverwrite As Boolean
            Get
                Dim Valor As String = Texto("ImportOptions.AllowTyCOverwrite")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The text the customer display shows while the drawer is idle.
    ''' </summary>
    Public Class CashDrawerSettings
        ''' <summary>
        ''' The switch for the idle text. Linea1 and Linea2 are read independently of it, so they
        ''' return their text even when it is off.
        ''' </summary>
        Public Shared ReadOnly Property Activo As Boolean
            Get
                Dim Valor As String = Texto("CashDrawerSettings.Activo")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        ''' <summary>
        ''' Absent gives "", and so does a Valor written as an empty attribute. Callers therefore
        ''' cannot tell "not configured" from "configured blank".
        ''' </summary>
        Public Shared ReadOnly Property Linea1 As String
            Get
                Dim Valor As String = Texto("CashDrawerSettings.Linea1")
                If Valor Is Nothing Then Return ""
                Return Valor
            End Get
        End Property
        ''' <summary>
        ''' Same as Linea1 for the second line.
        ''' </summary>
        Public Shared ReadOnly Property Linea2 As String
            Get
                Dim Valor As String = Texto("CashDrawerSettings.Linea2")
                If Valor Is Nothing Then Return ""
                Return Valor
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The CyteviaPay gateway of the till.
    ''' </summary>
    Public Class VisaPaylinkSettings
        ''' <summary>
        ''' The gateway switch. The address, port and certificate below are read whether or not it
        ''' is on.
        ''' </summary>
        Public Shared ReadOnly Property Activo As Boolean
            Get
                Dim Valor As String = Texto("VisaPaylinkSettings.Activo")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        ''' <summary>
        ''' Returned as written, with no trimming or validation; "" when absent.
        ''' </summary>
        Public Shared ReadOnly Property CyteviaPayIP As String
            Get
                Dim Valor As String = Texto("VisaPaylinkSettings.CyteviaPayIP")
                If Valor Is Nothing Then Return ""
                Return Valor
            End Get
        End Property
        ''' <summary>
        ''' Integer.Parse with invariant culture: "8080" gives 8080, absent gives 0, and non-numeric
        ''' text or a value beyond Integer's range throws.
        ''' </summary>
        Public Shared ReadOnly Property CyteviaPayPort As Integer
            Get
                Dim Valor As String = Texto("VisaPaylinkSettings.CyteviaPayPort")
                If Valor Is Nothing Then Return 0
                Return Integer.Parse(Valor, Globalization.CultureInfo.InvariantCulture)
            End Get
        End Property
        ''' <summary>
        ''' A text returned unchanged, "" when the file lacks it.
        ''' </summary>
        Public Shared ReadOnly Property CyteviaPayCertificado As String
            Get
                Dim Valor As String = Texto("VisaPaylinkSettings.CyteviaPayCertificado")
                If Valor Is Nothing Then Return ""
                Return Valor
            End Get
        End Property
    End Class

    Public Class ClientSettings
        ''' <summary>
        ''' Option ClientSettings.Activo, off by default.
        ''' </summary>
        Public Shared ReadOnly Property Activo As Boolean
            Get
                Dim Valor As String = Texto("ClientSettings.Activo")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class SessionSettings
        ''' <summary>
        ''' Option SessionSettings.NoAbrirCajonSinImporte, off by default; a badly written value
        ''' throws on read.
        ''' </summary>
        Public Shared ReadOnly Property NoAbrirCajonSinImporte As Boolean
            Get
                Dim Valor As String = Texto("SessionSettings.NoAbrirCajonSinImporte")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        ''' <summary>
        ''' Option SessionSettings.StoreAttendance, read like the other session switch.
        ''' </summary>
        Public Shared ReadOnly Property StoreAttendance As Boolean
            Get
                Dim Valor As String = Texto("SessionSettings.StoreAttendance")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class CompanyConfig
        ''' <summary>
        ''' The switch and the text below are independent keys. DefaultConcept returns its text even
        ''' when HasDefaultConcept is off.
        ''' </summary>
        Public Shared ReadOnly Property HasDefaultConcept As Boolean
            Get
                Dim Valor As String = Texto("CompanyConfig.HasDefaultConcept")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        ''' <summary>
        ''' "" when absent.
        ''' </summary>
        Public Shared ReadOnly Property DefaultConcept As String
            Get
                Dim Valor As String = Texto("CompanyConfig.DefaultConcept")
                If Valor Is Nothing Then Return ""
                Return Valor
            End Get
        End Property
    End Class

    Public Class AppFlags
        ''' <summary>
        ''' Option AppFlags.ImpresoraEstrecha; off unless set.
        ''' </summary>
        Public Shared ReadOnly Property ImpresoraEstrecha As Boolean
            Get
                Dim Valor As String = Texto("AppFlags.ImpresoraEstrecha")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        ''' <summary>
        ''' Option AppFlags.TicketEstrecho, separate from the printer flag above.
        ''' </summary>
        Public Shared ReadOnly Property TicketEstrecho As Boolean
            Get
                Dim Valor As String = Texto("AppFlags.TicketEstrecho")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        ''' <summary>
        ''' Reads the key AppFlags.atkg, off when the file lacks it.
        ''' </summary>
        Public Shared ReadOnly Property atkg As Boolean
            Get
                Dim Valor As String = Texto("AppFlags.atkg")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        ''' <summary>
        ''' The main menu without its ninth option (App.MainMenu's MainMenuForm drops it).
        ''' </summary>
        Public Shared ReadOnly Property ReducedMenu As Boolean
            Get
                ' Off when absent, so the full menu is the default.
                Dim Valor As String = Texto("AppFlags.ReducedMenu")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class Settings
        ''' <summary>
        ''' Option Settings.WeighingOptions, off by default.
        ''' </summary>
        Public Shared ReadOnly Property WeighingOptions As Boolean
            Get
                Dim Valor As String = Texto("Settings.WeighingOptions")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        ''' <summary>
        ''' Option Settings.PaymentSeriesPrevails, off by default.
        ''' </summary>
        Public Shared ReadOnly Property PaymentSeriesPrevails As Boolean
            Get
                Dim Valor As String = Texto("Settings.PaymentSeriesPrevails")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        ''' <summary>
        ''' Issued invoices of the accounting export carry NoteText in their note field.
        ''' </summary>
        Public Shared ReadOnly Property IncludeNote As Boolean
            Get
                ' Independent of NoteText: on with an empty NoteText still reads as on.
                Dim Valor As String = Texto("Settings.IncludeNote")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        Public Shared ReadOnly Property NoteText As String
            Get
                ' Free text returned as written; "" when absent.
                Dim Valor As String = Texto("Settings.NoteText")
                If Valor Is Nothing Then Return ""
                Return Valor
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A payment method every customer may pay with.
    ''' </summary>
    Public Class PagarATodosLosClientes
        ''' <summary>
        ''' The switch. FormaPago below is read whether it is on or off.
        ''' </summary>
        Public Shared ReadOnly Property Activo As Boolean
            Get
                Dim Valor As String = Texto("PagarATodosLosClientes.Activo")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
        ''' <summary>
        ''' A payment code parsed with invariant culture; 0 when absent.
        ''' </summary>
        Public Shared ReadOnly Property FormaPago As Decimal
            Get
                Dim Valor As String = Texto("PagarATodosLosClientes.FormaPago")
                If Valor Is Nothing Then Return 0D
                Return Decimal.Parse(Valor, Globalization.CultureInfo.InvariantCulture)
            End Get
        End Property
    End Class

    Public Class ConfigAlbaranes
        ''' <summary>
        ''' A text option read as written, "" when absent.
        ''' </summary>
        Public Shared ReadOnly Property atct As String
            Get
                Dim Valor As String = Texto("ConfigAlbaranes.atct")
                If Valor Is Nothing Then Return ""
                Return Valor
            End Get
        End Property
        ''' <summary>
        ''' Option ConfigAlbaranes.Control_Precios_Activo, off unless set.
        ''' </summary>
        Public Shared ReadOnly Property Control_Precios_Activo As Boolean
            Get
                Dim Valor As String = Texto("ConfigAlbaranes.Control_Precios_Activo")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class Sales
        ''' <summary>
        ''' Option Sales.BlockPastDates, off by default.
        ''' </summary>
        Public Shared ReadOnly Property BlockPastDates As Boolean
            Get
                Dim Valor As String = Texto("Sales.BlockPastDates")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class RuntimeFlags
        ''' <summary>
        ''' Reads the key RuntimeFlags.atgp; off when absent.
        ''' </summary>
        Public Shared ReadOnly Property atgp As Boolean
            Get
                Dim Valor As String = Texto("RuntimeFlags.atgp")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class PrinterSettings
        ''' <summary>
        ''' Option PrinterSettings.ComprobarCamarero, off by default.
        ''' </summary>
        Public Shared ReadOnly Property ComprobarCamarero As Boolean
            Get
                Dim Valor As String = Texto("PrinterSettings.ComprobarCamarero")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class PrintSettings
        ''' <summary>
        ''' Option PrintSettings.NoImprimirImporteCero, off by default.
        ''' </summary>
        Public Shared ReadOnly Property NoImprimirImporteCero As Boolean
            Get
                Dim Valor As String = Texto("PrintSettings.NoImprimirImporteCero")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class PriceSettings
        ''' <summary>
        ''' Option PriceSettings.CambiarPVPEntrarAlbaP, off by default.
        ''' </summary>
        Public Shared ReadOnly Property CambiarPVPEntrarAlbaP As Boolean
            Get
                Dim Valor As String = Texto("PriceSettings.CambiarPVPEntrarAlbaP")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class ParallelSettings
        ''' <summary>
        ''' Option ParallelSettings.SinAbonar, off by default.
        ''' </summary>
        Public Shared ReadOnly Property SinAbonar As Boolean
            Get
                Dim Valor As String = Texto("ParallelSettings.SinAbonar")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class ExternalTableSettings
        ''' <summary>
        ''' Option ExternalTableSettings.Activo, off by default.
        ''' </summary>
        Public Shared ReadOnly Property Activo As Boolean
            Get
                Dim Valor As String = Texto("ExternalTableSettings.Activo")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class SeriesSettings
        ''' <summary>
        ''' Option SeriesSettings.PrioridadSeriePublica, off by default.
        ''' </summary>
        Public Shared ReadOnly Property PrioridadSeriePublica As Boolean
            Get
                Dim Valor As String = Texto("SeriesSettings.PrioridadSeriePublica")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class ept
        ''' <summary>
        ''' Reads the key ept.atjs, using the same absent-is-off rule as every switch here.
        ''' </summary>
        Public Shared ReadOnly Property atjs As Boolean
            Get
                Dim Valor As String = Texto("ept.atjs")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class epy
        ''' <summary>
        ''' Reads the key epy.atke; off when absent.
        ''' </summary>
        Public Shared ReadOnly Property atke As Boolean
            Get
                Dim Valor As String = Texto("epy.atke")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class emt
        ''' <summary>
        ''' Reads the key emt.atek; off when absent.
        ''' </summary>
        Public Shared ReadOnly Property atek As Boolean
            Get
                Dim Valor As String = Texto("emt.atek")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class emx
        ''' <summary>
        ''' Reads the key emx.ateo; off when absent.
        ''' </summary>
        Public Shared ReadOnly Property ateo As Boolean
            Get
                Dim Valor As String = Texto("emx.ateo")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class emu
        ''' <summary>
        ''' Reads the key emu.atel; off when absent.
        ''' </summary>
        Public Shared ReadOnly Property atel As Boolean
            Get
                Dim Valor As String = Texto("emu.atel")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class emg
        ''' <summary>
        ''' Reads the key emg.atdt; off when absent.
        ''' </summary>
        Public Shared ReadOnly Property atdt As Boolean
            Get
                Dim Valor As String = Texto("emg.atdt")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class elr
        ''' <summary>
        ''' Reads the key elr.atcu; off when absent.
        ''' </summary>
        Public Shared ReadOnly Property atcu As Boolean
            Get
                Dim Valor As String = Texto("elr.atcu")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class eml
        ''' <summary>
        ''' Reads the key eml.atdz; off when absent.
        ''' </summary>
        Public Shared ReadOnly Property atdz As Boolean
            Get
                Dim Valor As String = Texto("eml.atdz")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    Public Class epz
        ''' <summary>
        ''' Reads the key epz.atkf; off when absent.
        ''' </summary>
        Public Shared ReadOnly Property atkf As Boolean
            Get
                Dim Valor As String = Texto("epz.atkf")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The series whose documents count against a customer's credit (option Series.SeriesControlCredito,
    ''' series separated by ";").
    ''' </summary>
    Public Class Series
        ''' <summary>
        ''' A new list is built on every access, so a caller that changes it affects no other
        ''' caller.
        ''' </summary>
        Public Shared ReadOnly Property SeriesControlCredito As List(Of String)
            Get
                Dim Valor As String = Texto("Series.SeriesControlCredito")
                ' Absent and empty both give an empty list.
                If String.IsNullOrEmpty(Valor) Then Return New List(Of String)
                ' Entries are trimmed and blanks dropped, keeping order and duplicates: "A; B
                ' ;;C;" gives A, B, C. Names are not otherwise checked.
                Return Valor.Split(";"c).Select(Function(s) s.Trim).Where(Function(s) s.Length > 0).ToList()
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The host a Customer &amp; Food profile publishes instead of its public IP (option erd.atlw.N for
    ''' profile N; "" when none).
    ''' </summary>
    Public Class erd
        ''' <summary>
        ''' The key is built from the profile number, so profile 2 reads "erd.atlw.2". Each profile
        ''' needs its own element in the file.
        ''' </summary>
        Public Shared Function atlw(ByVal Perfil As Integer) As String
            ' If() turns an absent option into "". An element with no Valor also ends up as "".
            Return If(Texto("erd.atlw." & Perfil), "")
        End Function
    End Class

    ''' <summary>
    ''' Codes of ranges (Base7 codes): on when eow.atie is, each range "key:from-to" in eow.atif,
    ''' separated by ";".
    ''' </summary>
    Public Class eow
        ''' <summary>
        ''' One range as parsed from the option, with its two bounds kept in the order written.
        ''' </summary>
        Public Class eox
            Public Desde As Integer
            Public Hasta As Integer
        End Class

        ''' <summary>
        ''' Only the switch. atif parses the ranges whether or not this is on.
        ''' </summary>
        Public Shared ReadOnly Property atie As Boolean
            Get
                Dim Valor As String = Texto("eow.atie")
                ' AndAlso skips Boolean.Parse when the option is absent, giving False. A present
                ' value still throws if it is not a Boolean text.
                Return Valor IsNot Nothing AndAlso Boolean.Parse(Valor)
            End Get
        End Property

        Public Shared ReadOnly Property atif As Dictionary(Of Integer, eox)
            Get
                ' A fresh dictionary is built on each access, keyed by the number before the
                ' colon.
                Dim Rangos As New Dictionary(Of Integer, eox)
                Dim Valor As String = Texto("eow.atif")
                ' Absent or empty option gives an empty dictionary.
                If String.IsNullOrEmpty(Valor) Then Return Rangos
                For Each Rango As String In Valor.Split(";"c)
                    ' Splitting on both ":" and "-" turns "5:100-199" into three parts. A negative
                    ' bound adds a part, so "5:-3-10" gives four parts.
                    Dim Partes() As String = Rango.Split(":"c, "-"c)
                    ' Segments that do not split into exactly three parts are skipped silently,
                    ' such as an empty one after a trailing ";". CInt on non-numeric text throws.
                    ' A repeated key is replaced by the later range, so "5:1-9;5:20-29" keeps
                    ' 20-29.
                    If Partes.Length = 3 Then Rangos(CInt(Partes(0))) = New eox With {.Desde = CInt(Partes(1)), .Hasta = CInt(Partes(2))}
                Next
                Return Rangos
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The vending terminal takes cash through a coin acceptor (a sale of 0 goes straight to cash).
    ''' </summary>
    Public Class AceptorMoneda
        ''' <summary>
        ''' Off unless the file sets AceptorMoneda.Activo to true.
        ''' </summary>
        Public Shared ReadOnly Property Activo As Boolean
            Get
                Dim Valor As String = Texto("AceptorMoneda.Activo")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The vending terminal may confirm an order without payment or ticket (it is paid at the counter).
    ''' </summary>
    Public Class HabilitarOkSinPagoYTicket
        ''' <summary>
        ''' Off unless the file sets HabilitarOkSinPagoYTicket.Activo to true; a badly written value
        ''' throws on read.
        ''' </summary>
        Public Shared ReadOnly Property Activo As Boolean
            Get
                Dim Valor As String = Texto("HabilitarOkSinPagoYTicket.Activo")
                If Valor Is Nothing Then Return False
                Return Boolean.Parse(Valor)
            End Get
        End Property
    End Class

End Class
