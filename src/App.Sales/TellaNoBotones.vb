Imports CapaRecursos.PerifericosTerminales.GestorPerifericosTerminales.TipoBotonesPad

Namespace CapaRecursos.PerifericosTerminales.GestorPerifericosTerminales

    ''' <summary>
    ''' The button groups of a choice pad (TellaNoBotones). E: the states (Estado).
    ''' </summary>
    Public Class TipoBotonesPad
        Public Enum TiposDeBoton
            E
        End Enum
    End Class

End Namespace

''' <summary>
''' A pad of choice buttons, each in a group (TiposDeBoton) with a value. The first button added to a
''' group is its starting choice; a press makes the button's value its group's choice and raises
''' TellaNoBuscarEvent so the screen searches again with it.
''' </summary>
Public Class TellaNoBotones
    Inherits FlowLayoutPanel

    Public Event TellaNoBuscarEvent(ByVal TipoBoton As TiposDeBoton, ByVal valor As String)

    Private ReadOnly Seleccion As New Dictionary(Of TiposDeBoton, String)

    Public Sub AgregarBoton(ByVal tipo As TiposDeBoton, ByVal valor As String, ByVal texto As String)
        Dim boton As New CapaUtil.TellaNoBotonSinFoco With {.Text = texto, .Size = New Size(45, 26)}
        AddHandler boton.Click, Sub() Seleccionar(tipo, valor)
        Controls.Add(boton)
        If Not Seleccion.ContainsKey(tipo) Then Seleccion(tipo) = valor
    End Sub

    Private Sub Seleccionar(ByVal tipo As TiposDeBoton, ByVal valor As String)
        Seleccion(tipo) = valor
        RaiseEvent TellaNoBuscarEvent(tipo, valor)
    End Sub

    ''' <summary>
    ''' The group's chosen value, "" while the group has no buttons.
    ''' </summary>
    Public Function ObtenerSeleccion(ByVal tipo As TiposDeBoton) As String
        Dim valor As String = Nothing
        Return If(Seleccion.TryGetValue(tipo, valor), valor, "")
    End Function

End Class
