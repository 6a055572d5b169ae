''' <summary>
''' Stores a terminal identifier in the Codigo control and, on load, enables key preview and reads
''' how many employee grid rows are visible.
''' </summary>
Public Class TerminalEmployeesForm

#Region "Declaraciones"

    ''' <summary>
    ''' Write-only; the value is kept only in Codigo.Value, with no backing field.
    ''' </summary>
    Public WriteOnly Property IDTerminal() As Integer
        Set(ByVal Value As Integer)
            Me.Codigo.Value = Value
        End Set
    End Property


#End Region

#Region " Eventos del Formulario"

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'VistaPrevia
        Me.KeyPreview = True
        '
        Me.MostrarFilas()
    End Sub

#End Region

#Region "Grid"

    Private Sub MostrarFilas()
        Dim NumReg As Integer
        Dim Fila As Integer


        'Posicionamiento en el grid
        NumReg = Me.EmployeesGrid.ActiveRowScrollRegion.VisibleRowCount
        ' Two less than the visible row count, so 10 visible rows give 8.
        Fila = NumReg - 2
    End Sub

#End Region

End Class
