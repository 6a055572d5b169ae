' Base class for a report or listing: a subclass supplies its data sources and declares the
' parameters the user is asked for, and the base drives the sequence. The constructor and
' Visualizar call the overridable hooks InicializarPrevio, Inicializar and InicializarPosterior.
' PedirDatos then shows the parameter form, GenerarDatos fills data through the table adapter Ta,
' and MostrarDatos or ImprimirInforme presents it, stopping with a message if Ta reports an error
' code. Intervals and conditions register their ClsParametro objects in the single Parametros
' array, so Parametro and its typed variants read any of them by identifier. zClsSelectorListados
' collects listings, skipping repeated positive IDs, and disposes them with itself.
Imports Traducs

Public Class zClsListado
    Implements IDisposable

    Public Class VarTrabajo
        Public Ancho As Integer
        Public Ralla As String
        Public Linea As String
    End Class

    ''' <summary>
    ''' One data source of a listing, either a DataTable or a DataSet but never both, since each
    ''' Asignar clears the other field; Nombre is empty for the main source and set for sublistings.
    ''' </summary>
    Public Class ClsDatosListado
        Public Nombre As String
        Public Datos As DataTable
        Public DatosSet As DataSet

        Public Sub Asignar(NombreListado As String, Dt As DataTable)
            Datos = Dt
            DatosSet = Nothing
            Nombre = NombreListado
        End Sub

        Public Sub Asignar(NombreListado As String, Ds As DataSet)
            Datos = Nothing
            DatosSet = Ds
            Nombre = NombreListado
        End Sub

    End Class

#Region "Recursos compartidos entre Informes y Listados"
    ''' <summary>
    ''' These values double as the integer Tipo of ClsParametro; other integers are allowed there
    ''' and count as non-basic types.
    ''' </summary>
    Public Enum TipoBasico
        NoDefinido = 0
        Fecha = 1
        Texto = 2
        Numero = 3
    End Enum

    Public Class ClsParametro
        Private _Identificador As String
        Public ReadOnly Property Identificador() As String
            Get
                Return _Identificador
            End Get
        End Property
        ''' <summary>
        ''' Kept as Integer rather than TipoBasico so types outside the enum can be stored; after
        ''' construction only CambiarTipo changes it.
        ''' </summary>
        Private _Tipo As Integer
        Public ReadOnly Property Tipo() As Integer
            Get
                Return _Tipo
            End Get
        End Property
        Public Texto As String
        Public Valor As Object
        Public PasarAVisor As Boolean
        Public BloquearEdicion As Boolean

        Public Sub New(xTipo As Integer, xIdentificador As String, xTexto As String, Optional xValor As Object = Nothing, Optional xPasarAVisor As Boolean = False, Optional xBloquearEdicion As Boolean = False)
            _Tipo = xTipo
            _Identificador = xIdentificador
            Texto = xTexto
            Valor = xValor
            PasarAVisor = xPasarAVisor
            BloquearEdicion = xBloquearEdicion
        End Sub


        ''' <summary>
        ''' True for 0 through 3, the four TipoBasico members; any other integer gives False.
        ''' </summary>
        Public Function EsTipoBasico() As Boolean
            Select Case Tipo
                Case TipoBasico.NoDefinido, TipoBasico.Fecha, TipoBasico.Numero, TipoBasico.Texto
                    Return True
                Case Else
                    Return False
            End Select
        End Function

        Public Sub CambiarTipo(NuevoTipo As Integer)
            _Tipo = NuevoTipo
        End Sub
    End Class

    ''' <summary>
    ''' When built through AddIntervalo, both ends are the same objects that are also stored in
    ''' Parametros, so values set on one are seen through the other.
    ''' </summary>
    Public Class ClsIntervalo
        Public ParamIni As ClsParametro
        Public ParamFin As ClsParametro
    End Class

    Public Class ClsCondicion
        Public Param As ClsParametro
    End Class
#End Region

#Region "Tipos de parámetros permitidos como Parámetros de un Listado/Informe"
    ''' <summary>
    ''' Default prompt for a parameter value, chosen by type: a date picker for dates, an on-screen
    ''' keyboard for text and a numeric keypad for numbers.
    ''' </summary>
    Public Class PedirValorParametro
        Implements IPedirValorParametro

        Public Shared Instancia As IPedirValorParametro
        ''' <summary>
        ''' Integer copies of the TipoBasico values, so code working with plain integer types can
        ''' compare against them.
        ''' </summary>
        Public Shared NoDefinido As Integer = TipoBasico.NoDefinido
        Public Shared Fecha As Integer = TipoBasico.Fecha
        Public Shared Texto As Integer = TipoBasico.Texto
        Public Shared Numero As Integer = TipoBasico.Numero

        Public Function EsFecha(TipoFiltrado As Integer) As Boolean Implements zClsListado.IPedirValorParametro.EsFecha
            Return TipoFiltrado = Fecha
        End Function

        ''' <summary>
        ''' ForzarModoBasico is not read here. Param.Valor is only overwritten when the user
        ''' confirms; on cancel it keeps its previous value, and types other than the three basic
        ''' ones leave it untouched.
        ''' </summary>
        Public Overridable Sub PedirValor(TipoFiltrado As Integer, Param As ClsParametro, ForzarModoBasico As Boolean) Implements zClsListado.IPedirValorParametro.PedirValor
            If TipoFiltrado = zClsListado.PedirValorParametro.Fecha Then
                Dim bCancelado As Boolean
                Dim FechaEnt As Date
                zInterCU.PedirFecha(bCancelado, FechaEnt, Nothing, Nothing, Param.Texto)
                If bCancelado = False Then
                    Param.Valor = FechaEnt
                End If

            ElseIf TipoFiltrado = zClsListado.PedirValorParametro.Texto Then
                Dim TextoSeleccionado As String
                Dim bCancelado As Boolean
                TextoSeleccionado = " "
                Using MiForm As New FormTecladoTactil()
                    MiForm.Seleccionar(TextoSeleccionado, bCancelado, Param.Texto)
                End Using
                If bCancelado = False Then
                    Param.Valor = TextoSeleccionado
                End If
            ElseIf TipoFiltrado = zClsListado.PedirValorParametro.Numero Then
                Dim Importe As Decimal
                Dim bCancelado As Boolean
                Using MiForm As FormTecladoNumerico = New FormTecladoNumerico()
                    MiForm.Seleccionar(Importe, bCancelado, "", Param.Texto, True, True)
                End Using
                If bCancelado = False Then
                    Param.Valor = Importe
                End If
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Lets a caller swap how parameter values are asked for; PedirValorParametro is the built-in
    ''' implementation.
    ''' </summary>
    Public Interface IPedirValorParametro
        Sub PedirValor(TipoFiltrado As Integer, Param As ClsParametro, ForzarModoBasico As Boolean)
        Function EsFecha(TipoFiltrado As Integer) As Boolean
    End Interface

#End Region

#Region "Variables de gestión de los Listados / Informes"
    Public ID As Integer
    Public TituloListado As String
    Public NombreExportacion As String
    Public EsInforme As Boolean
    Public EsListadoEspecial As Boolean
    Public EsListadoExterno As Boolean
    Public EsListadoTest As Boolean
    Public EsParaWeb As Boolean
    ''' <summary>
    ''' Element 0 is the main data source, created in the constructor; sublistings are appended
    ''' after it.
    ''' </summary>
    Public DatosListado() As ClsDatosListado
    Public Intervalos() As ClsIntervalo
    Public Condiciones() As ClsCondicion
    Public Parametros() As ClsParametro
    ''' <summary>
    ''' Used by GenerarDatos overrides; its ErrorCodigo is checked after generation to decide
    ''' whether the data is shown or printed.
    ''' </summary>
    Public Ta As New zTableAdapter
#End Region

#Region "Constructor y características de Dispose para que siempre libere los recursos al salir de ámbito"
    ''' <summary>
    ''' Resets two shared values of zClsImpresionGeneral, so creating any listing changes global
    ''' state. The init hooks run here and again in Visualizar, so overrides must tolerate being
    ''' called twice.
    ''' </summary>
    Public Sub New()
        zClsImpresionGeneral.ConficheroExternoEspecialActivo = False
        zClsImpresionGeneral.NumeroInformeEspecial = 0
        ReDim DatosListado(0)
        DatosListado(0) = New ClsDatosListado
        TraspasaVariablesShared()
        InicializarPrevio()
        Inicializar()
        InicializarPosterior()
        ' The adapter shows no error messages itself; Visualizar and ImprimirSinVisualizar report
        ' failures from ErrorCodigo instead.
        Ta.MostrarMensajesError = False
        Ta.NoActuarSiErroresPrevios = True
    End Sub

    Protected Overridable Sub InicializarPrevio()
    End Sub

    Protected Overridable Sub Inicializar()
    End Sub

    Protected Overridable Sub InicializarPosterior()
    End Sub

    ''' <summary>
    ''' The parameter form sets Cancelar; when it comes back True, Visualizar stops before
    ''' generating data.
    ''' </summary>
    Protected Overridable Sub PedirDatos(ByRef Cancelar As Boolean)
        Using MiFormParam As zFormParametrosListados = New zFormParametrosListados()
            MiFormParam.Seleccionar(Me, Cancelar)
        End Using
    End Sub

    Protected Overridable Sub GenerarDatos()
    End Sub

    Protected Overridable Sub MostrarDatos()
    End Sub

    ' IDisposable: gestión de la liberación de recursos al salir de ámbito la clase
    Private disposedValue As Boolean = False
    ''' <summary>
    ''' Releases only on the first call; the disposing argument is not used, and the flag is set
    ''' even if release failed.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            zLiberarRecursos()
        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambiar este código. Situar el código de limpieza en el método Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
    ''' <summary>
    ''' Any exception is swallowed, so Dispose never throws from here.
    ''' </summary>
    Private Sub zLiberarRecursos()
        Try
            DatosListado = Nothing
            Intervalos = Nothing
            Condiciones = Nothing
            Parametros = Nothing
            Ta.Dispose()
            Ta = Nothing
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Característica Virtual: Copiar los tres valores de retorno de FGetTipoImpresionListado a las variables Shared (que sólo existen a nivel de proyecto, betas, producción)"
    ''' <summary>
    ''' Hook run first in the constructor, before the three init hooks.
    ''' </summary>
    Protected Overridable Sub TraspasaVariablesShared()

    End Sub
#End Region


#Region "Característica Virtual: Visualizar e imprimir directamente desde la clase Listado"

    ''' <summary>
    ''' The test flag takes priority; otherwise the first true flag among special, external and
    ''' report picks the folder, falling back to the listings folder. For a test listing, a listings
    ''' path C:\App\Listados becomes C:\App\Fuentes\ReportingRDLC\ListadosTest, and every occurrence
    ''' of \Listados is replaced.
    ''' </summary>
    Public Overridable Function DirectorioTrabajo() As String
        If EsListadoTest Then
            Return zClsAplicacion.Rutas.Listados.Replace("\Listados", "\Fuentes\ReportingRDLC\ListadosTest")
        Else
            If EsListadoEspecial Then
                Return zClsAplicacion.Rutas.ListadosEspeciales
            ElseIf EsListadoExterno Then
                Return zClsAplicacion.Rutas.ListadosExternos
            ElseIf EsInforme Then
                Return zClsAplicacion.Rutas.Informes
            Else
                Return zClsAplicacion.Rutas.Listados
            End If
        End If
    End Function


    Public Overridable Sub ImprimirInforme()
    End Sub

    Public Overridable Sub ExportacionEspecial()
    End Sub

    ''' <summary>
    ''' With Pedir_Datos False, the init hooks and the parameter form are skipped, so parameters
    ''' keep whatever values were assigned before.
    ''' </summary>
    Public Sub Visualizar(Optional Pedir_Datos As Boolean = True)
        Dim Cancelar As Boolean = False

        If Pedir_Datos Then
            InicializarPrevio()
            Inicializar()
            InicializarPosterior()
            PedirDatos(Cancelar)
            If Cancelar Then Exit Sub
        End If


        ' The wait splash covers data generation and display, and is hidden on both the error path
        ' and the normal path.
        Dim MiSplashEspere As New SplashEspere()
        MiSplashEspere.zMostrar()
        GenerarDatos()
        ' Only a non-zero ErrorCodigo stops here; the translated message is formatted with a line
        ' break and Ta's error description.
        If Ta.ErrorCodigo <> 0 Then
            MiSplashEspere.zOcultar()
            MiSplashEspere = Nothing
            zInterCU.MessageBoxOk(String.Format(Traduc(7328), vbCrLf, Ta.ErrorDescripcion), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Grande)
            Exit Sub
        End If
        MostrarDatos()
        MiSplashEspere.zOcultar()
        MiSplashEspere = Nothing
    End Sub

    ''' <summary>
    ''' Generates and prints without asking for parameters or running the init hooks, so parameters
    ''' must already hold their values.
    ''' </summary>
    Public Sub ImprimirSinVisualizar()
        Dim MiSplashEspere As New SplashEspere()
        MiSplashEspere.zMostrar()
        GenerarDatos()
        If Ta.ErrorCodigo <> 0 Then
            MiSplashEspere.zOcultar()
            zInterCU.MessageBoxOk(String.Format(Traduc(7328), vbCrLf, Ta.ErrorDescripcion), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Grande)
            Exit Sub
        End If
        ImprimirInforme()
        MiSplashEspere.zOcultar()
    End Sub

#End Region

#Region "Datos del Listado: Sublistados, Intervalos, Condiciones, Parámetros"

    ''' <summary>
    ''' Replaces the main source in slot 0; ReDim Preserve to upper bound 0 also drops any
    ''' sublistings already linked, e.g. three entries shrink to one.
    ''' </summary>
    Public Sub EnlazarListado(Dt As DataTable)
        ReDim Preserve DatosListado(0)
        DatosListado(0).Asignar("", Dt)
    End Sub

    Public Sub EnlazarListado(Ds As DataSet)
        ReDim Preserve DatosListado(0)
        DatosListado(0).Asignar("", Ds)
    End Sub

    ''' <summary>
    ''' Appends a named sublisting after the current last entry; with only the main source present
    ''' it lands at index 1.
    ''' </summary>
    Public Sub EnlazarSublistado(nombre As String, Dt As DataTable)
        Dim idx As Integer = DatosListado.GetUpperBound(0) + 1
        ReDim Preserve DatosListado(idx)
        DatosListado(idx) = New ClsDatosListado
        DatosListado(idx).Asignar(nombre, Dt)
    End Sub

    Public Sub EnlazarSublistado(nombre As String, Ds As DataSet)
        Dim idx As Integer = DatosListado.GetUpperBound(0) + 1
        ReDim Preserve DatosListado(idx)
        DatosListado(idx) = New ClsDatosListado
        DatosListado(idx).Asignar(nombre, Ds)
    End Sub

    ''' <summary>
    ''' Converts the enum to Integer and defers to the Integer overload.
    ''' </summary>
    Protected Sub AddIntervalo(Tipo As TipoBasico, IdenIni As String, IdenFin As String, TextoIni As String, TextoFin As String, Optional ValorPorDefectoIni As Object = Nothing, Optional ValorPorDefectoFin As Object = Nothing, Optional PasarAVisor As Boolean = False, Optional BloquearEdicion As Boolean = False)
        AddIntervalo(CInt(Tipo), IdenIni, IdenFin, TextoIni, TextoFin, ValorPorDefectoIni, ValorPorDefectoFin, PasarAVisor, BloquearEdicion)
    End Sub

    ''' <summary>
    ''' If an interval already uses either identifier, it is updated in place; otherwise a new
    ''' interval is appended and its two ends are also appended to Parametros, start first, then
    ''' end.
    ''' </summary>
    Protected Sub AddIntervalo(Tipo As Integer, IdenIni As String, IdenFin As String, TextoIni As String, TextoFin As String, Optional ValorPorDefectoIni As Object = Nothing, Optional ValorPorDefectoFin As Object = Nothing, Optional PasarAVisor As Boolean = False, Optional BloquearEdicion As Boolean = False)
        If Not AsignarIntervalo(Tipo, IdenIni, IdenFin, TextoIni, TextoFin, ValorPorDefectoIni, ValorPorDefectoFin, PasarAVisor, BloquearEdicion) Then

            Dim n As Integer

            If Intervalos Is Nothing Then
                n = 0
                ReDim Intervalos(n)
            Else
                n = Intervalos.GetUpperBound(0) + 1
                ReDim Preserve Intervalos(n)
            End If
            Intervalos(n) = New ClsIntervalo

            Intervalos(n).ParamIni = AddParametro(Tipo, IdenIni, TextoIni, ValorPorDefectoIni, PasarAVisor, BloquearEdicion)
            Intervalos(n).ParamFin = AddParametro(Tipo, IdenFin, TextoFin, ValorPorDefectoFin, PasarAVisor, BloquearEdicion)

        End If
    End Sub

    ''' <summary>
    ''' Start and end identifiers are matched independently across all intervals, and each match is
    ''' overwritten with the new type, text, default and flags; returns True when at least one end
    ''' matched. Every stored interval must have both ParamIni and ParamFin set.
    ''' </summary>
    Protected Function AsignarIntervalo(Tipo As Integer, IdenIni As String, IdenFin As String, TextoIni As String, TextoFin As String, Optional ValorPorDefectoIni As Object = Nothing, Optional ValorPorDefectoFin As Object = Nothing, Optional PasarAVisor As Boolean = False, Optional BloquearEdicion As Boolean = False) As Boolean
        Dim bExisteYModificado As Boolean
        If Not Intervalos Is Nothing Then
            For Each ObjIntervalo As ClsIntervalo In Intervalos
                If ObjIntervalo.ParamIni.Identificador = IdenIni Then
                    bExisteYModificado = True
                    ObjIntervalo.ParamIni.CambiarTipo(Tipo)
                    ObjIntervalo.ParamIni.Texto = TextoIni
                    ObjIntervalo.ParamIni.Valor = ValorPorDefectoIni
                    ObjIntervalo.ParamIni.PasarAVisor = PasarAVisor
                    ObjIntervalo.ParamIni.BloquearEdicion = BloquearEdicion
                End If
                If ObjIntervalo.ParamFin.Identificador = IdenFin Then
                    bExisteYModificado = True
                    ObjIntervalo.ParamFin.CambiarTipo(Tipo)
                    ObjIntervalo.ParamFin.Texto = TextoFin
                    ObjIntervalo.ParamFin.Valor = ValorPorDefectoFin
                    ObjIntervalo.ParamFin.PasarAVisor = PasarAVisor
                    ObjIntervalo.ParamFin.BloquearEdicion = BloquearEdicion
                End If
            Next
        End If
        Return bExisteYModificado
    End Function


    Protected Function AddCondicion(Tipo As TipoBasico, Identificador As String, Texto As String, Optional ValorPorDefecto As Object = Nothing, Optional PasarAVisor As Boolean = False, Optional BloquearEdicion As Boolean = False) As ClsCondicion
        Return AddCondicion(CInt(Tipo), Identificador, Texto, ValorPorDefecto, PasarAVisor, BloquearEdicion)
    End Function

    ''' <summary>
    ''' Returns the existing condition, updated, when the identifier is already registered;
    ''' otherwise appends a new condition whose parameter also goes into Parametros.
    ''' </summary>
    Protected Function AddCondicion(Tipo As Integer, Identificador As String, Texto As String, Optional ValorPorDefecto As Object = Nothing, Optional PasarAVisor As Boolean = False, Optional BloquearEdicion As Boolean = False) As ClsCondicion
        Dim Condicion As ClsCondicion = AsignarCondicion(Tipo, Identificador, Texto, ValorPorDefecto, PasarAVisor, BloquearEdicion)
        If Not Condicion Is Nothing Then
            Return Condicion
        Else
            Dim n As Integer
            If Condiciones Is Nothing Then
                n = 0
                ReDim Condiciones(n)
            Else
                n = Condiciones.GetUpperBound(0) + 1
                ReDim Preserve Condiciones(n)
            End If
            Condiciones(n) = New ClsCondicion
            Condiciones(n).Param = AddParametro(Tipo, Identificador, Texto, ValorPorDefecto, PasarAVisor, BloquearEdicion)
            Return Condiciones(n)
        End If
    End Function

    ''' <summary>
    ''' Stops at the first condition with the identifier; passing no default resets its stored value
    ''' to Nothing.
    ''' </summary>
    Protected Function AsignarCondicion(Tipo As Integer, Identificador As String, Texto As String, Optional ValorPorDefecto As Object = Nothing, Optional PasarAVisor As Boolean = False, Optional BloquearEdicion As Boolean = False) As ClsCondicion
        If Not Condiciones Is Nothing Then
            For Each Condicion As ClsCondicion In Condiciones
                If Condicion.Param.Identificador = Identificador Then
                    Condicion.Param.CambiarTipo(Tipo)
                    Condicion.Param.Texto = Texto
                    Condicion.Param.Valor = ValorPorDefecto
                    Condicion.Param.PasarAVisor = PasarAVisor
                    Condicion.Param.BloquearEdicion = BloquearEdicion
                    Return Condicion
                End If
            Next
        End If
        Return Nothing
    End Function


    Protected Function AddParametro(Tipo As TipoBasico, Identificador As String, Texto As String, Optional ValorPorDefecto As Object = Nothing, Optional PasarAVisor As Boolean = False, Optional BloquearEdicion As Boolean = False) As ClsParametro
        Return AddParametro(CInt(Tipo), Identificador, Texto, ValorPorDefecto, PasarAVisor, BloquearEdicion)
    End Function

    ''' <summary>
    ''' Always appends, with no duplicate check, growing the array by one element each call; the
    ''' returned object is the one stored, so intervals and conditions share it with Parametros.
    ''' </summary>
    Protected Function AddParametro(Tipo As Integer, Identificador As String, Texto As String, Optional ValorPorDefecto As Object = Nothing, Optional PasarAVisor As Boolean = False, Optional BloquearEdicion As Boolean = False) As ClsParametro

        Dim n As Integer
        If Parametros Is Nothing Then
            n = 0
            ReDim Parametros(n)
        Else
            n = Parametros.GetUpperBound(0) + 1
            ReDim Preserve Parametros(n)
        End If
        Parametros(n) = New ClsParametro(Tipo, Identificador, Texto, ValorPorDefecto, PasarAVisor, BloquearEdicion)

        Return Parametros(n)

    End Function


    ''' <summary>
    ''' Linear search that returns the value of the first parameter with the identifier, or Nothing
    ''' when none matches or the array is empty.
    ''' </summary>
    Public Function Parametro(Identificador As String) As Object
        If Not Parametros Is Nothing Then
            For Each par As ClsParametro In Parametros
                If par.Identificador = Identificador Then
                    Return par.Valor
                End If
            Next
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The typed readers use VB conversions: a missing parameter gives Nothing, which CStr returns
    ''' as Nothing, CDec and CInt turn into 0 and CDate into the minimum Date; a value of an
    ''' incompatible type throws.
    ''' </summary>
    Public Function ParametroStr(Identificador As String) As String
        Return CStr(Parametro(Identificador))
    End Function

    Public Function ParametroDec(Identificador As String) As Decimal
        Return CDec(Parametro(Identificador))
    End Function

    Public Function ParametroInt(Identificador As String) As Integer
        Return CInt(Parametro(Identificador))
    End Function

    Public Function ParametroDate(Identificador As String) As Date
        Return CDate(Parametro(Identificador))
    End Function

    Public Function ParametroSQL(Identificador As String) As String
        Return zSQL.ValorToStringSQL(Parametro(Identificador))
    End Function

    ''' <summary>
    ''' Sets the first matching parameter's value and leaves its PasarAVisor unchanged; when none
    ''' matches, a new parameter of type NoDefinido with empty text is appended, and only then is
    ''' PasarAVisor used.
    ''' </summary>
    Public Sub AsignarParametro(Identificador As String, Valor As Object, Optional PasarAVisor As Boolean = False)
        If Not Parametros Is Nothing Then
            For Each par As ClsParametro In Parametros
                If par.Identificador = Identificador Then
                    par.Valor = Valor
                    Exit Sub
                End If
            Next
        End If
        AddParametro(TipoBasico.NoDefinido, Identificador, "", Valor, PasarAVisor)
    End Sub


#End Region

End Class

''' <summary>
''' Collection of listings offered for choice; nListados counts the stored entries and equals the
''' length of Listados.
''' </summary>
Public Class zClsSelectorListados
    Implements IDisposable

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    Public nListados As Integer = 0
    Public Listados() As zClsListado

    Public Sub New()
    End Sub


    ''' <summary>
    ''' Creating the listing by type runs its constructor and init hooks; if Add rejects it as a
    ''' repeat, the instance is disposed here because nothing else holds it.
    ''' </summary>
    Public Sub Add(TipoListado As Type, Optional TituloPersonalizado As String = "")
        Dim Cuantos As Integer = nListados
        Dim Nuevo As zClsListado = CType(Activator.CreateInstance(TipoListado), zClsListado)
        Add(Nuevo, TituloPersonalizado)
        If nListados = Cuantos AndAlso Not Nuevo Is Nothing Then Nuevo.Dispose()
    End Sub

    ''' <summary>
    ''' A listing with a positive ID is skipped when one with the same ID is already stored; an ID
    ''' of 0 or less is always added. A rejected listing is not disposed by this overload.
    ''' </summary>
    Public Sub Add(MiListado As zClsListado, Optional TituloPersonalizado As String = "")
        Dim Cuantos As Integer = nListados
        If Not MiListado Is Nothing Then
            If MiListado.ID > 0 AndAlso Not Listados Is Nothing Then
                For Each h As zClsListado In Listados
                    If MiListado.ID = h.ID Then Exit Sub
                Next
            End If

            nListados += 1
            If Listados Is Nothing Then
                ReDim Listados(0)
            Else
                ' Cuantos is the old count, so growing to that upper bound adds exactly one slot,
                ' e.g. two stored entries grow to three and the new one goes at index 2.
                ReDim Preserve Listados(Cuantos)
            End If
            If TituloPersonalizado <> "" Then
                MiListado.TituloListado = TituloPersonalizado
            End If
            Listados(Cuantos) = MiListado
        End If
    End Sub

#Region "Constructor y características de Dispose para que siempre libere los recursos al salir de ámbito"
    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            zLiberarRecursos()
        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambiar este código. Situar el código de limpieza en el método Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
    ''' <summary>
    ''' Disposes each stored listing; any exception is swallowed so Dispose never throws.
    ''' </summary>
    Private Sub zLiberarRecursos()
        Try
            If Not Listados Is Nothing Then
                For Each Mi As zClsListado In Listados
                    If Not Mi Is Nothing Then
                        Mi.Dispose()
                        Mi = Nothing
                    End If
                Next
                Listados = Nothing
                Listados = Nothing
            End If
        Catch ex As Exception

        End Try

    End Sub
#End Region

End Class
