Imports System.Windows.Forms
Imports CapaUtil.zModTipos

''' <summary>
''' Keeps controls and toolbar items with one enabled flag per screen mode, and switches them
''' all together when the mode changes. A click on a registered control hands focus back to the
''' active one through the shared zClsFoco.
''' </summary>
Public Class zClsMtoControles
    Implements IDisposable

    '////====================////
    '////                    ////
    '////     M Í E M B R O S////
    '////                    ////
    '////====================////
    Private disposedValue As Boolean = False ' Para detectar llamadas redundantes

    ''' <summary>
    ''' Parallel arrays: index i of zControl goes with index i of the three flag arrays, and all
    ''' four are always nControles long.
    ''' </summary>
    Private zControl() As Control
    Private zCtrlInicial() As Boolean
    Private zCtrlSeleccion() As Boolean
    Private zCtrlEdicion() As Boolean
    Private nControles As Integer = 0

    ''' <summary>
    ''' Same layout for toolbar items, sized by nStrips.
    ''' </summary>
    Private zStrip() As ToolStripItem
    Private zStripInicial() As Boolean
    Private zStripSeleccion() As Boolean
    Private zStripEdicion() As Boolean
    Private nStrips As Integer = 0

    Private zMtoFoco As zClsFoco

    '////==================////
    '////                  ////
    '////    C O N S T R   ////
    '////                  ////
    '////==================////
    Public Sub New(ByVal zFoco As zClsFoco)
        zMtoFoco = zFoco
    End Sub

    '////==================////
    '////                  ////
    '////      M É T O D O ////
    '////                  ////
    '////==================////

    '----------------------------------
    ' Devuelve si el Ctrl se está Manejando
    Public Function Contiene(ByVal xCtrl As Control) As Boolean
        If xCtrl Is Nothing Then Return False
        If nControles = 0 Then Return False
        For i As Integer = 0 To nControles - 1
            If xCtrl Is zControl(i) Then Return True
        Next
        Return False
    End Function

    '----------------------------------
    ' Añade un control a la lista de Editables
    Public Sub Add(ByVal xCtrl As Control,
                   Optional ByVal mInicial As Boolean = False,
                   Optional ByVal mSeleccion As Boolean = False,
                   Optional ByVal mEdicion As Boolean = True)
        If xCtrl Is Nothing Then Return
        ' Arrays grow by one slot per call. After three calls, nControles is 3 and the valid
        ' indices are 0 to 2. There is no duplicate check, so a control added twice takes two
        ' slots and gets the MouseUp handler twice.
        If nControles = 0 Then
            ReDim zControl(0)
            ReDim zCtrlInicial(0)
            ReDim zCtrlSeleccion(0)
            ReDim zCtrlEdicion(0)
        Else
            ReDim Preserve zControl(nControles)
            ReDim Preserve zCtrlInicial(nControles)
            ReDim Preserve zCtrlSeleccion(nControles)
            ReDim Preserve zCtrlEdicion(nControles)
        End If
        ' Guarda el Control
        zControl(nControles) = xCtrl
        zCtrlInicial(nControles) = mInicial
        zCtrlSeleccion(nControles) = mSeleccion
        zCtrlEdicion(nControles) = mEdicion
        ' Only controls get the MouseUp handler that restores focus. Toolbar items added
        ' through the other overload do not.
        nControles += 1
        ' Eventos
        AddHandler xCtrl.MouseUp, AddressOf zEvento_MouseUp
    End Sub

    '----------------------------------
    ' Añade una Barra a la lista de Manejo
    Public Sub Add(ByVal xStrip As ToolStripItem,
                   Optional ByVal mInicial As Boolean = False,
                   Optional ByVal mSeleccion As Boolean = False,
                   Optional ByVal mEdicion As Boolean = True)
        If xStrip Is Nothing Then Return
        If nStrips = 0 Then
            ReDim zStrip(0)
            ReDim zStripInicial(0)
            ReDim zStripSeleccion(0)
            ReDim zStripEdicion(0)
        Else
            ReDim Preserve zStrip(nStrips)
            ReDim Preserve zStripInicial(nStrips)
            ReDim Preserve zStripSeleccion(nStrips)
            ReDim Preserve zStripEdicion(nStrips)
        End If
        ' Guarda el Control
        zStrip(nStrips) = xStrip
        zStripInicial(nStrips) = mInicial
        zStripSeleccion(nStrips) = mSeleccion
        zStripEdicion(nStrips) = mEdicion
        nStrips += 1
    End Sub

    '----------------------------------
    ' Dejar en un modo de Mantenimiento
    Public Sub ActivaModo(ByVal m As TipoModoMto)
        ' xLibre leaves every enabled state as it is.
        If m = TipoModoMto.xLibre Then Return
        Dim CtrlLista() As Boolean = Nothing
        Dim StripLista() As Boolean = Nothing
        If m = TipoModoMto.Inicial Then
            CtrlLista = zCtrlInicial
            StripLista = zStripInicial
        End If
        If m = TipoModoMto.Seleccion Then
            CtrlLista = zCtrlSeleccion
            StripLista = zStripSeleccion
        End If
        If m = TipoModoMto.Edicion Then
            CtrlLista = zCtrlEdicion
            StripLista = zStripEdicion
        End If
        ' Any other mode value falls back to the edition flags.
        If CtrlLista Is Nothing Then CtrlLista = zCtrlEdicion
        If StripLista Is Nothing Then StripLista = zStripEdicion
        ' Activa al resto
        For i As Integer = 0 To nControles - 1
            zControl(i).Enabled = CtrlLista(i)
        Next
        For i As Integer = 0 To nStrips - 1
            zStrip(i).Enabled = StripLista(i)
        Next

        '' NOTA. LA Seleccion/Funcionamiento de los Controles de Búsqueda se hace en la CLASE
        '' Es decir, nadie puede usarlas, sino indirectamente.  FormSelecciona nunca debe generarlas.
    End Sub

    Public Function LanzaBuscadorDeControl(ByVal C As Control) As Boolean
        If zControl Is Nothing Then Return False
        If C Is Nothing Then Return False
        ' Es un control que no necesita buscar ????
        If C.GetType Is GetType(TellaNoEditorCodigo) Then Return True

        Dim AuxBuscador As TellaNoBotonBuscador = Nothing

        ' A button that has no WHERE filter, or whose text contains "...", runs at once on the
        ' first link to C. Other buttons need their source prepared first. Only the first such
        ' button is kept, and it runs after the scan if no immediate one matched.
        For Each C0 As Control In zControl
            '' Es un botón de búsqueda ?????
            If C0.GetType Is GetType(TellaNoBotonBuscador) Then
                '' Lo definimos con un formato específico
                Dim xBtnBusc As TellaNoBotonBuscador = CType(C0, TellaNoBotonBuscador)
                '' Buscamos si suministra el control C
                For j As Integer = 0 To xBtnBusc.MaxIndexEnlace()
                    '' Si es uno suyo, hay que entrar ahí
                    If xBtnBusc(j) IsNot Nothing Then
                        If xBtnBusc(j).Equals(C) Then
                            '' El buscador en cuestión suministra el campo que se necesita.
                            '' Y su comportamiento va incluido
                            If xBtnBusc.Cfg04_WhereSQL = "" OrElse
                               xBtnBusc.Text.Contains("...") Then
                                xBtnBusc.ProcesoBusqueda()
                                Return True
                            Else
                                '' Necesita preparar el origen, con lo que hemos pasado dos
                                '' aquí una vez encontrado el control
                                If AuxBuscador Is Nothing Then AuxBuscador = xBtnBusc
                            End If
                        End If
                    End If
                Next
            End If
        Next

        ' False means no registered search button links to C.
        If AuxBuscador IsNot Nothing Then
            AuxBuscador.ProcesoBusqueda()
            Return True
        End If
        Return False
    End Function

    '------------------------------------------------------
    ' Evento para deshacer el foco si se hace click del ratón en un control
    Private Sub zEvento_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The focus helper is optional. Without it a click does nothing here, and after
        ' Dispose it is always Nothing.
        If zMtoFoco IsNot Nothing Then
            zMtoFoco.EnfocarActivo(False)
        End If
    End Sub

#Region "IDisposable Support"

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Resources are released only once. Later calls just keep the flag set.
        If Not Me.disposedValue Then
            zLiberarRecursos()
        End If
        Me.disposedValue = True
    End Sub

    ' Este código se agrega para implementar correctamente el patrón descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código; coloque el código de limpieza en Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region

    ''' <summary>
    ''' Clears the references to controls, items, flags and the focus helper. From then on,
    ''' zEvento_MouseUp finds no helper and does nothing.
    ''' </summary>
    Private Sub zLiberarRecursos()
        '' Vaciar las clases que hayan podido instanciarse
        Dim a As Integer

        If zControl IsNot Nothing Then
            For a = 0 To zControl.GetUpperBound(0)
                '' Liberar esa posición del vector
                If zControl(a) IsNot Nothing Then RemoveHandler zControl(a).MouseUp, AddressOf zEvento_MouseUp
                zControl(a) = Nothing
            Next
        End If
        zControl = Nothing

        If zStrip IsNot Nothing Then
            For a = 0 To zStrip.GetUpperBound(0)
                '' Liberar esa posición del vector
                zStrip(a) = Nothing
            Next
        End If
        zStrip = Nothing

        zCtrlInicial = Nothing
        zCtrlSeleccion = Nothing
        zCtrlEdicion = Nothing
        zStripInicial = Nothing
        zStripSeleccion = Nothing
        zStripEdicion = Nothing

        zMtoFoco = Nothing
    End Sub


End Class
