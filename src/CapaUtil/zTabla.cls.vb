''' <summary>
''' Models one node of a menu tree: each option has a caption, a command string, an icon, an enabled
''' flag and a kind that is fixed at construction, saying whether it runs a string command, opens a
''' submenu, or opens a form by its Type either modally or non-modally. The shorter constructors
''' chain into the five-argument one, which sets the defaults. Each Add* helper builds a child and
''' funnels it into AddSubOpcion(Boolean, zClsOpcionMenu), the one place that appends to the child
''' list and merges enablement.
''' </summary>
Public Class zClsOpcionMenu
    Public Descripcion As String
    Public Comando As String
    Public Enum TipoComando
        Cadena
        SubMenu
        FormularioModal
        FormularioLibre
    End Enum
    ''' <summary>
    ''' Read-only because the kind can only be set through the five-argument constructor; the
    ''' shorter overloads always give Cadena.
    ''' </summary>
    Private _Tipo As TipoComando
    Public ReadOnly Property Tipo As TipoComando
        Get
            Return _Tipo
        End Get
    End Property
    Public Icono As String
    ''' <summary>
    ''' Created empty by the constructor, so SubOpciones is never Nothing and callers may add to it
    ''' directly, which skips the enabled-flag merge.
    ''' </summary>
    Private _SubOpciones As List(Of zClsOpcionMenu)
    Public ReadOnly Property SubOpciones As List(Of zClsOpcionMenu)
        Get
            Return _SubOpciones
        End Get
    End Property
    Public Habilitada As Boolean
    Public ObjetoAsociado As Type
    Public Localizacion As String

    Private _ControlAcceso As IControlAcceso
    Public Property ControlAcceso As IControlAcceso
        Get
            Return _ControlAcceso
        End Get
        Set(value As IControlAcceso)
            _ControlAcceso = value
        End Set
    End Property

    Private _Nivel As Integer
    Public Property Nivel As Integer
        Get
            Return _Nivel
        End Get
        Set(value As Integer)
            _Nivel = value
        End Set
    End Property

    Public Sub New(sDescripcion As String, sComando As String, sIcono As String)
        Me.New(sDescripcion, sComando, sIcono, True, TipoComando.Cadena)
    End Sub
    Public Sub New(sDescripcion As String, sComando As String)
        Me.New(sDescripcion, sComando, "", True, TipoComando.Cadena)
    End Sub
    Public Sub New(sDescripcion As String, sComando As String, sIcono As String, bHabilitada As Boolean)
        Me.New(sDescripcion, sComando, sIcono, bHabilitada, TipoComando.Cadena)
    End Sub
    Public Sub New(sDescripcion As String, sComando As String, sIcono As String, bHabilitada As Boolean, pTipo As TipoComando)
        Me.Descripcion = sDescripcion
        Me.Comando = sComando
        Me.Habilitada = bHabilitada
        Me.Icono = sIcono
        Me._Tipo = pTipo
        Me.Localizacion = ""
        Me.ControlAcceso = Nothing
        ' Every new option starts at level 1, and adding it as a child does not change this, so
        ' depth must be set by the caller.
        Me.Nivel = 1
        Me._SubOpciones = New List(Of zClsOpcionMenu)
    End Sub
    Public Function AddSubOpcion(bVisible As Boolean, sDescripcion As String, sComando As String, Optional sIcono As String = "", Optional bHabilitada As Boolean = True) As zClsOpcionMenu
        If Not bVisible Then
            ' When hidden, returns a detached, disabled option with an empty caption instead of
            ' Nothing, so chained calls on the result still work but attach nothing to this menu.
            Return New zClsOpcionMenu("", Nothing, "", False)
        End If
        Return AddSubOpcion(sDescripcion, sComando, sIcono, bHabilitada)
    End Function
    Public Function AddSubOpcion(sDescripcion As String, sComando As String, Optional sIcono As String = "", Optional bHabilitada As Boolean = True) As zClsOpcionMenu
        Dim Opc As New zClsOpcionMenu(sDescripcion, sComando, sIcono, bHabilitada)
        AddSubOpcion(Opc)
        Return Opc
    End Function
    Public Function AddFormModal(bVisible As Boolean, sDescripcion As String, FormType As Type, Optional sIcono As String = "", Optional bHabilitada As Boolean = True, Optional Localizador As String = "") As zClsOpcionMenu
        If Not bVisible Then
            Return New zClsOpcionMenu("", Nothing, "", False)
        End If
        Return AddFormModal(sDescripcion, FormType, sIcono, bHabilitada, Localizador)
    End Function
    Public Function AddFormModal(sDescripcion As String, FormType As Type, Optional sIcono As String = "", Optional bHabilitada As Boolean = True, Optional Localizador As String = "") As zClsOpcionMenu
        Dim Opc As New zClsOpcionMenu(sDescripcion, Nothing, sIcono, bHabilitada, TipoComando.FormularioModal)
        Opc.ObjetoAsociado = FormType
        ' For modal forms the Localizador argument is stored in Comando, not in Localizacion,
        ' which stays empty.
        Opc.Comando = Localizador
        AddSubOpcion(Opc)
        Return Opc
    End Function
    ''' <summary>
    ''' Unlike AddFormModal, this returns nothing, so a hidden call leaves no object behind.
    ''' </summary>
    Public Sub AddFormLibre(bVisible As Boolean, sDescripcion As String, FormType As Type, Optional sIcono As String = "", Optional bHabilitada As Boolean = True)
        If bVisible Then
            AddFormLibre(sDescripcion, FormType, sIcono, bHabilitada)
        End If
    End Sub
    Public Sub AddFormLibre(sDescripcion As String, FormType As Type, sIcono As String, bHabilitada As Boolean)
        Dim Opc As New zClsOpcionMenu(sDescripcion, Nothing, sIcono, bHabilitada, TipoComando.FormularioLibre)
        Opc.ObjetoAsociado = FormType
        AddSubOpcion(Opc)
    End Sub
    Public Sub AddSubOpcion(bVisible As Boolean, Opc As zClsOpcionMenu)
        If Opc Is Nothing Then Exit Sub
        If Not bVisible Then Exit Sub
        SubOpciones.Add(Opc)
        ' Enablement is merged once, at add time: a child stays enabled only if it and this parent
        ' both are, e.g. parent False and child True gives False. Later changes to the parent's
        ' flag do not reach existing children.
        Opc.Habilitada = Opc.Habilitada And Me.Habilitada
    End Sub

    Public Sub AddSubOpcion(Opc As zClsOpcionMenu)
        AddSubOpcion(True, Opc)
    End Sub

    ''' <summary>
    ''' Nothing entries are skipped; the rest pass through AddSubOpcion, so each gets the same
    ''' enabled-flag merge.
    ''' </summary>
    Public Sub AddSubOpciones(ParamArray Opc() As zClsOpcionMenu)
        For Each SubOpc As zClsOpcionMenu In Opc
            If SubOpc Is Nothing Then Continue For
            AddSubOpcion(SubOpc)
        Next
    End Sub
    ''' <summary>
    ''' Only empties the list; removed children keep the enabled flag that was merged when they were
    ''' added.
    ''' </summary>
    Public Sub LimpiarSubOpciones()
        Me.SubOpciones.Clear()
    End Sub
End Class

''' <summary>
''' A node of kind SubMenu with no command, whose children are added through the inherited Add*
''' helpers.
''' </summary>
Public Class zClsOpcionSubMenu : Inherits zClsOpcionMenu
    Public Sub New(ByVal sDescripcion As String, Optional sIcono As String = "", Optional bHabilitada As Boolean = True)
        MyBase.New(sDescripcion, Nothing, sIcono, bHabilitada, TipoComando.SubMenu)
    End Sub
End Class
