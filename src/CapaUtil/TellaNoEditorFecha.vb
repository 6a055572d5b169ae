' A date editor that treats zSQL's minimum date as an empty date and attaches a zFiltroGridFecha
' data filter when the control is created. On entering edit mode it selects all the text. On
' leaving edit mode, a date typed only in part is completed through zFecha instead of being left
' to the base editor. Before the calendar opens on an empty, minimum or maximum date, the value is
' moved to today.
Imports Infragistics.Win
Imports System.ComponentModel

Public Class TellaNoEditorFecha
    Inherits Infragistics.Win.UltraWinEditors.UltraDateTimeEditor

    Private disposedValue As Boolean = False

    Public Sub New()
        MyBase.New()

    End Sub

    ''' <summary>
    ''' Told after a required date's name when the date is left empty.
    ''' </summary>
    Public Shared ReadOnly Property TXTCampoObligatorio As String = "es un campo obligatorio"

    ''' <summary>
    ''' The date an empty field stands for: zSQL's minimum date, as the maintenance screens keep
    ''' an empty date.
    ''' </summary>
    Public ReadOnly Property KNullValue As Date
        Get
            Return zSQL.FechaMinima()
        End Get
    End Property

    Protected Overrides Sub OnCreateControl()
        MyBase.Appearance.BackColor = Color.White
        MyBase.Appearance.BackColorDisabled = Color.White
        ' A new filter object is created on each OnCreateControl call, before the base handler
        ' runs.
        MyBase.DataFilter = New zFiltroGridFecha
        MyBase.OnCreateControl()
    End Sub

    Protected Overrides Sub OnAfterEnterEditMode(sender As Object, args As EventArgs)
        Try
            ' The caret is put at the start around SelectAll. Any editor error is ignored, so the
            ' base event always runs.
            If MyBase.DateTimeEditor.IsInEditMode Then
                MyBase.DateTimeEditor.SelectionStart = 0
                MyBase.DateTimeEditor.SelectAll()
                MyBase.DateTimeEditor.SelectionStart = 0
            End If
        Catch ex As Exception
        End Try
        MyBase.OnAfterEnterEditMode(sender, args)
    End Sub

    Protected Overrides Sub OnBeforeExitEditMode(sender As Object, args As Infragistics.Win.BeforeExitEditModeEventArgs)
        Try
            Dim sFecha As String = MyBase.DateTimeEditor.CurrentEditText
            'Si está a medio escribir intentaremos completarla, en lugar de borrarla como hace el evento base
            If zFecha.FechaSemiEditada(sFecha, MyBase.PromptChar) Then
                MyBase.DateTimeEditor.Value = zFecha.FechaRellenada(sFecha, MyBase.PromptChar)
            End If
        Catch ex As Exception
        End Try
        MyBase.OnBeforeExitEditMode(sender, args)
    End Sub

    Protected Overrides Sub OnBeforeDropDown(sender As Object, args As CancelEventArgs)
        ' Nothing is tested first because Equals is called on the value. The limit dates are
        ' replaced so the calendar opens on today rather than on one of them.
        If MyBase.Value Is Nothing _
            OrElse MyBase.Value.Equals(zSQL.FechaMinima) _
            OrElse MyBase.Value.Equals(zSQL.FechaMaxima) Then
            MyBase.Value = Date.Today
        End If
        MyBase.OnBeforeDropDown(sender, args)
    End Sub

#Region "IDisposable Support"

    Protected Overrides Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            Call zLiberarRecursos()
        End If
        Me.disposedValue = True
        MyBase.Dispose(disposing)
    End Sub

    Private Sub zLiberarRecursos()
        'Diverso

        If Me.DataBindings IsNot Nothing Then
            Me.DataBindings.Clear()
        End If

        If MyBase.Appearance IsNot Nothing Then
            MyBase.Appearance.Dispose()
            MyBase.Appearance = Nothing
        End If
    End Sub

#End Region


End Class
