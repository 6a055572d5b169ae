''' <summary>
''' Maintenance button: opens the menu command or form linked to the code typed in the linked
''' control, then refreshes that control.
''' </summary>
Public Class TellaNoBotonMto
    Inherits Button
    'Opciones de configuración
    Private CtrlEnlace As Control                                                                'Control para enlace de datos
    ''' <summary>
    ''' Created through Activator.CreateInstance, so it needs a parameterless constructor and must
    ''' be a Form.
    ''' </summary>
    Private FormEnlace As Type                                                                   'Formulario, clase embebida en zForm, que se abre al hacer clic en el botón
    Private ComandoMenuGeneral As String = ""                                                    'Acceso directo con un comando de acceso desde el menú general de la base. El enlace de datos es exactamente el mismo que el definido para abrir directamente el formulario de mto. que va vinculado a este código de comando
    Private disposedValue As Boolean = False                                                     'Para detectar redundancia en llamadas Dispose

    Public Sub New()
        MyBase.New()
        Me.SetStyle(ControlStyles.Selectable, False)
        Me.CausesValidation = False
        Me.TabStop = False
    End Sub
#Region " Opciones de configuración "

    Public Property Cfg01_ControlEnlace() As Control
        Get
            Return CtrlEnlace
        End Get
        Set(ByVal value As Control)
            CtrlEnlace = value
        End Set
    End Property
    Public Property Cfg02_FormMto() As Type
        Get
            Return FormEnlace
        End Get
        Set(ByVal value As Type)
            FormEnlace = value
        End Set
    End Property


    Public Property Cfg03_ComandoMenuGeneral() As String
        Get
            Return ComandoMenuGeneral
        End Get
        Set(ByVal value As String)
            ' Nothing is stored as "", so the checks against "" hold.
            If value = Nothing Then value = ""
            ComandoMenuGeneral = value
        End Set
    End Property
    Protected Sub ResetCfg03_ComandoMenuGeneral()
        'Función utilizada por el sistema de propiedades del diseñador para su control.
        ComandoMenuGeneral = ""
    End Sub
    ''' <summary>
    ''' The designer writes the property only when it is not empty; the reset sets it back to "".
    ''' </summary>
    Protected Function ShouldSerializeCfg03_ComandoMenuGeneral() As Boolean
        'Función utilizada por el sistema de propiedades del diseñador para su control.
        If ComandoMenuGeneral = "" Then
            Return False
        Else
            Return True
        End If
    End Function


#End Region

#Region " Invocación de form de mto enlazado "
    Private Sub zBotonMto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        ProcesoEnlaceMto()
    End Sub
    Private Sub ProcesoEnlaceMto()
        If CtrlEnlace IsNot Nothing Then
            'Se asignó un control destino
            If Not CtrlEnlace.CanFocus Then
                Exit Sub
            End If
            ' The menu command takes priority over FormEnlace. When it is set, no form opens and
            ' the control is neither reread nor refocused.
            If ComandoMenuGeneral <> "" Then
                'Carga la opción de mto vinculada al código de menú general
                zClsOpcionesMenuGeneral.SeleccionarComando(ComandoMenuGeneral, True, CtrlEnlace.Text.Trim, False, Nothing)
                Exit Sub
            End If
            If FormEnlace IsNot Nothing Then
                Dim fmEnlace As Form = Nothing
                ' Errors while creating or showing the form are discarded; the reread and focus
                ' below still run.
                Try
                    'Se asignó también el formulario destino para la llamada
                    'Creamos el formulario embebido en un objeto form
                    fmEnlace = Activator.CreateInstance(FormEnlace)
                    ' Only zFormBase forms receive the code to open directly on that record.
                    If TypeOf fmEnlace Is zFormBase Then CType(fmEnlace, zFormBase).ConsultarDirectamente = CtrlEnlace.Text.Trim()
                    'Ejecutamos el formulario embebido completo
                    fmEnlace.ShowDialog()
                Catch ex As Exception
                Finally
                    'Confirmación para que el GC libere la Memoria
                    If fmEnlace IsNot Nothing Then fmEnlace.Dispose()
                    fmEnlace = Nothing
                End Try
                'Refrescamos el valor del control enlace por si ha sido modificado en el formulario
                zReleerControl()
                CtrlEnlace.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only the menu command is copied. A Nothing restriction leaves the current command unchanged.
    ''' </summary>
    Public Sub RestriccionAsignar(ByVal rest As zClsRestriccion)
        'El sistema auténtico de restricción de visibidad de la opción de mantenimiento se llevará a cabo
        'con el atributo Enabled de control Button que no se han sido definido en esta clase como TellaNoBoton
        'y por tanto por la herencia es de tipo public y por tanto es accesible desde el exterior gobernando totalmente la restriccion
        If rest IsNot Nothing Then
            Me.ComandoMenuGeneral = rest.ComandoMenuGeneral
        End If
    End Sub
    Private Sub zReleerControl()
        Try
            ' The control is set to a placeholder and written through, then restored and written
            ' again. The write at the end must stay, or the source keeps the placeholder.
            If TypeOf Me.CtrlEnlace Is TellaNoEditorNumerico Then
                With CType(CtrlEnlace, TellaNoEditorNumerico)
                    Dim sChar As Object = .Value
                    .Value = DBNull.Value
                    Try
                        zActualizaBindingControl()
                    Finally
                        .Value = sChar
                    End Try
                End With
            ElseIf TypeOf Me.CtrlEnlace Is TellaNoEditorTexto Then
                With CType(CtrlEnlace, TellaNoEditorTexto)
                    Dim sChar As Object = .Value
                    .Value = DBNull.Value
                    Try
                        zActualizaBindingControl()
                    Finally
                        .Value = sChar
                    End Try
                End With
            Else
                ' Text cannot take DBNull, so plain controls use "0" as the placeholder.
                Dim sChar As String = Me.CtrlEnlace.Text
                Me.CtrlEnlace.Text = "0"
                Try
                    zActualizaBindingControl()
                Finally
                    Me.CtrlEnlace.Text = sChar
                End Try
            End If
            zActualizaBindingControl()
        Catch ex As Exception
            Try
                zActualizaBindingControl()
            Catch
            End Try
        End Try
    End Sub
    Private Sub zActualizaBindingControl()
        ' Does nothing when the control has no bindings.
        If Me.CtrlEnlace.DataBindings.Count > 0 Then
            For Each binding As Binding In Me.CtrlEnlace.DataBindings
                binding.WriteValue()
            Next
        End If
    End Sub
#End Region

#Region " Control de liberación de recursos. "
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            'Indica que si no ha sido liberado previamente se ejecuta la rutina de liberación de recursos
            '('dispose== true') y de este modo después no se vuelve a ejecutar si vuelve
            'ejecutar el dispose() desde alguna rutina de apicación (lo que no es buena práctica)
            Me.zLiberarRecursos()
        End If
        'aviso que ya ha sido liberado previamente
        Me.disposedValue = True
        'llamada al evento padre
        MyBase.Dispose(disposing)
    End Sub
    Private Sub zLiberarRecursos()
        '------ Dispose de lo posible ------
        CtrlEnlace = Nothing
        FormEnlace = Nothing
        ComandoMenuGeneral = Nothing

    End Sub
#End Region
End Class
