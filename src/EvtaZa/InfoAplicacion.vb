' Describes one application to install: its description, source and destination folders, and a
' list of test-data sets, of which one is selected by index. Path helpers build source paths under
' the setup directory and destination paths under the system drive and brand folder. Demo mode
' prefixes "Demo" onto both the displayed description and the destination folder name. That folder
' name also names the registry values holding install date, update date and fiscal control code,
' so the demo flag should be set before any destination or registry call.
Imports BelsaNor
Imports Microsoft.Win32

''' <summary>
''' Contiene los datos a instalar de BDP para una Aplicacion
''' </summary>
<Serializable()>
Public Class InfoAplicacion

    Public DescripcionApp As InfoMultiidioma
    Public AccesoDirecto As String
    Public DirectorioDestino As String
    Public DirectorioOrigen As String
    ''' <summary>
    ''' Conjunto de distintos Datos de Prueba disponible para cada tipo de instalacion
    ''' </summary>
    Public DatosPrueba As List(Of InfoDatosPrueba)
    Public GestionMantenimiento As Boolean
    Public ControlesGalvonia As Boolean
    Public SelectorFiscal As Boolean
    Public GlobalPayments As Boolean
    ''' <summary>
    ''' Selected test-data set; it starts at 0, so the first set is used until
    ''' SeleccionarDatosPrueba is called.
    ''' </summary>
    Private mIndiceDatosPrueba As Integer
    Private mModoDemoCF As Boolean
    ''' <summary>
    ''' Registry key under which every value written or read by this class is stored, one set of
    ''' values per effective destination folder.
    ''' </summary>
    Private DirectorioRegistro As String = "SOFTWARE\Lornero\ControlFiscal\Bdp-Net"

    Public Sub New()
        Me.DescripcionApp = New InfoMultiidioma
        Me.AccesoDirecto = ""
        Me.DirectorioDestino = ""
        Me.DirectorioOrigen = ""
        Me.DatosPrueba = New List(Of InfoDatosPrueba)
    End Sub

    Public Sub New(ByVal DescripES As String)
        ' Chains to the parameterless constructor so DescripcionApp exists before its Spanish text
        ' is assigned.
        Me.New()

        Me.DescripcionApp.DescripES = DescripES
    End Sub

    Public Function Descripcion() As String
        Return Me.DescripcionApp.Descripcion
    End Function

    Public Function DescripcionEfectiva() As String
        If Not mModoDemoCF Then
            Return Me.DescripcionApp.Descripcion
        Else
            ' The demo label has a space, e.g. "Ventas" becomes "Demo Ventas", unlike the
            ' destination folder name.
            Return $"Demo {Me.DescripcionApp.Descripcion}"
        End If
    End Function

    Public Function PathOrigenPrograma() As String
        Return InstaladorConfig.DirectorioSetup & "\" & Me.DirectorioOrigen
    End Function

    Public Function PathOrigenDatosPrueba() As String
        Dim dir As String = ""

        ' An index at or beyond the count, including any index on an empty list, leaves dir empty,
        ' so the result is just the setup directory followed by a backslash.
        If mIndiceDatosPrueba < Me.DatosPrueba.Count Then
            dir = Me.DatosPrueba(mIndiceDatosPrueba).Ruta
        End If

        Return InstaladorConfig.DirectorioSetup & "\" & dir
    End Function

    Public Function PathDestinoInstalacion() As String
        Return InfoOS.SystemDrive & "\" & InstaladorConfig.Marca & "\" & DirectorioDestinoEfectivo()
    End Function
    Public Function PathDestinoInstalacion2() As String
        ' Same as PathDestinoInstalacion but with "2" appended to the brand folder, e.g. brand "X"
        ' gives a path through "X2".
        Return InfoOS.SystemDrive & "\" & InstaladorConfig.Marca & "2\" & DirectorioDestinoEfectivo()
    End Function

    Public Function ExisteFicherosInstalacionEnDestino() As Boolean
        Try
            ' Either the primary or the "2" brand folder counts as an existing install; any
            ' exception during the checks ends in False.
            If My.Computer.FileSystem.DirectoryExists(Me.PathDestinoInstalacion()) Then Return True
            If My.Computer.FileSystem.DirectoryExists(Me.PathDestinoInstalacion2()) Then Return True
        Catch ex As Exception

        End Try

        Return False
    End Function

    Public Function ExisteDatosPruebaEnOrigen() As Boolean
        If Me.DatosPrueba.Count = 0 Then Return False

        Dim Path As String = PathOrigenDatosPrueba()

        If My.Computer.FileSystem.DirectoryExists(Path) Then
            Return True
        End If

        Return False
    End Function

    Public Function ExisteDatosPruebaEnDestino() As Boolean
        If Me.DatosPrueba.Count = 0 Then Return False

        ' The destination mirrors the deepest first-subfolder path found inside the selected
        ' source set; an empty result means that set has no subfolders.
        Dim PathDestino As String = Me._PathDestinoExpandidoDatosPrueba(Me.mIndiceDatosPrueba)
        If PathDestino = "" Then Return False

        If My.Computer.FileSystem.DirectoryExists(PathDestino) Then
            Return True
        End If

        Return False
    End Function


    ''' <summary>
    ''' Indica si es posible seleccionar entre diferentes tipos de D.P.
    ''' </summary>
    Public Function ExistenDatosPruebaMultiples() As Boolean
        If Me.DatosPrueba.Count > 1 Then
            Return True
        End If

        Return False
    End Function

    Public Sub SeleccionarDatosPrueba(ByVal indice As Integer)
        'no se comprueba si el indice es valido para que salte la excepcion
        Me.mIndiceDatosPrueba = indice
    End Sub


    Public Sub SetModoDemoCF(ByVal b As Boolean)
        Me.mModoDemoCF = b
    End Sub

    Public Function DirectorioDestinoEfectivo() As String
        If Not mModoDemoCF Then
            Return Me.DirectorioDestino
        Else
            ' No separator is added: "Ventas" becomes "DemoVentas", so demo and normal installs
            ' get separate folders and separate registry values.
            Return $"Demo{Me.DirectorioDestino}"
        End If
    End Function

    Public Function ID_FechaInstalacion() As String
        ' Registry value name for the first install date, e.g. "FI_Ventas", or "FI_DemoVentas" in
        ' demo mode.
        Return $"FI_{Me.DirectorioDestinoEfectivo}"
    End Function
    Public Function ID_FechaActualizacion() As String
        Return $"FA_{Me.DirectorioDestinoEfectivo}"
    End Function

    ''' <summary>
    ''' Returns only the success of the final write, which stores the code under the effective
    ''' destination folder name; the results of the date writes are not checked.
    ''' </summary>
    Public Function RegistroAsignarControlFiscal(ByVal codigoCF As String) As Boolean
        Dim blnExiste As Boolean
        Dim FechaActual As String

        ' The "/" in the format is the current culture's date separator, so the stored text
        ' follows that culture.
        FechaActual = Date.Today.ToString("dd/MM/yyyy")

        ' comprobar si ya tiene fecha almacenada esa aplicación
        Dim IDFechaInstalacion As String = ID_FechaInstalacion()
        Dim IDFechaActualizacion As String = ID_FechaActualizacion()

        ' si no tiene se almacena
        If ControlFiscalInstalador.RegistroLeerString(DirectorioRegistro, IDFechaInstalacion, "", blnExiste) = "" Then
            ControlFiscalInstalador.RegistroEscribirString(DirectorioRegistro, IDFechaInstalacion, FechaActual)
        End If

        ' y se actualiza siempre la actualización
        ControlFiscalInstalador.RegistroEscribirString(DirectorioRegistro, IDFechaActualizacion, FechaActual)

        ' se asigna control fiscal
        Return ControlFiscalInstalador.RegistroEscribirString(DirectorioRegistro, Me.DirectorioDestinoEfectivo(), codigoCF)
    End Function

    Public Function RegistroLeerControlFiscal() As String
        Dim blnExiste As Boolean
        Return ControlFiscalInstalador.RegistroLeerString(DirectorioRegistro, Me.DirectorioDestinoEfectivo(), "", blnExiste)
    End Function

    Public Function HayCambioControlFiscalInstalado(ByVal codigoCF As String, ByVal ControlFiscalInicial As String) As Boolean
        ' No previously installed code counts as no change: "" with "A1" gives False, "A1" with
        ' "B2" gives True.
        If ControlFiscalInicial = "" Then Return False
        If ControlFiscalInicial <> codigoCF Then Return True
        Return False
    End Function

    Protected Function _PathDestinoExpandidoDatosPrueba(ByVal indice As Integer) As String
        Dim raiz As String = PathOrigenDatosPrueba()

        Dim pathDestinoRelativo As String = _DescomponeDirectorioRecursivamente(raiz)

        If pathDestinoRelativo = "" Then Return ""

        Dim PathDestino As String
        Try
            ' Removes the source root prefix, leaving a tail such as "\a\b" that is appended to
            ' the effective destination folder; any failure yields "".
            Dim parteVar As String = pathDestinoRelativo.Substring(raiz.Length) 'afinado

            PathDestino = InfoOS.SystemDrive & "\" & InstaladorConfig.Marca & "\" & DirectorioDestinoEfectivo() & parteVar
        Catch ex As Exception
            PathDestino = ""
        End Try

        Return PathDestino
    End Function

    Private Function _DescomponeDirectorioRecursivamente(ByVal Raiz As String) As String
        ' Follows only the first subdirectory at each level, in the order GetDirectories returns
        ' them, down to a folder without subfolders.
        Dim directorios As ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetDirectories(Raiz)

        If directorios.Count = 0 Then Return ""

        Dim Resultado As String = _DescomponeDirectorioRecursivamente(directorios.Item(0))

        If Resultado = "" Then
            ' For root R containing only R\a\b: the call on b returns "", the call on a returns
            ' R\a\b, and so the call on R returns R\a\b.
            Return directorios.Item(0)
        End If

        Return Resultado
    End Function

End Class
