' Lets the user build a list of employees in a grid, one name at a time, and reports through the
' host interface whether that list is usable. Typing a name and pressing Enter, or clicking the
' add button, appends a row whose Codigo is one above the highest code already present. The remove
' button deletes the active row. The host's Refresh call counts the grid rows, passes that count
' to the presenter and sets the flag that IsVisible returns, so validity changes only when Refresh
' runs.
Imports CapaDatos.Presupuestacion
Imports CapaDatos.VentasMostrador
Imports CapaRecursos.Ancestro
Imports CapaUtil
Imports CapaDatos.Terminales
Imports CapaDatos.Gestion
Imports System.Data.SqlClient
Imports CapaDatos

Public Class EmployeeSetupPage
    Implements IControlHost

    Private ptPresentador As EmployeeDefaults
    ''' <summary>
    ''' Set only by ComprobarUltimoProcesamiento, and it stays False until that method runs while
    ''' the grid holds at least one row.
    ''' </summary>
    Private ptProcesadoCorrecto As Boolean
    Private ptIdEmpresa As Decimal
    Private ptLiteralEmpresa As String

    Public ReadOnly Property PageView As System.Windows.Forms.Control Implements IControlHost.HostControl
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property IsComplete As Boolean Implements IControlHost.IsEnabled
        Get
            ' Always False, so through this property the page never reports itself as enabled.
            Return False
        End Get
    End Property

    Public ReadOnly Property IsValid As Boolean Implements IControlHost.IsVisible
        Get
            ' Comprobamos solamente que el Procesamiento Correcto
            Return ptProcesadoCorrecto
        End Get
    End Property

    Public ReadOnly Property Title As String Implements IControlHost.DisplayName
        Get
            Return "Configuracion de Empleados"
        End Get
    End Property

    Public ReadOnly Property Description As String Implements IControlHost.Caption
        Get
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property HelpText As String Implements IControlHost.StatusText
        Get
            Return "Introduzca al menos un empleado"
        End Get
    End Property

    Private Sub InicializarPagina() Implements IControlHost.Initialize

        AddEmployeeButton.Visible = True
        RemoveEmployeeButton.Visible = True

        Label1.Visible = False
    End Sub

    Private Sub ComprobarUltimoProcesamiento() Implements IControlHost.Refresh

        ' Reiniciamos el valor que nos indica que el "Ultimo Procesamiento" fue Correcto
        ptProcesadoCorrecto = False

        ' Comprobamos que el Usuario ha insertado el nombre de al menos un Empleado

        If EmployeeGrid.DataSource IsNot Nothing AndAlso EmployeeGrid.Rows.Count > 0 Then
            ' The presenter receives only the row count, not the names, and a grid without a data
            ' source counts as zero whatever it shows.
            ptPresentador.IEmpleados = EmployeeGrid.Rows.Count
            ptProcesadoCorrecto = True
        Else
            ptPresentador.IEmpleados = 0
        End If
    End Sub

    Private Sub ResaltarErrores() Implements IControlHost.Reset
        ' No sabemos Analizar y después Resaltar Errores
    End Sub

    Private Sub EmployeeNameEditor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EmployeeNameEditor.KeyPress
        ' Chr(13) is the Enter key, and marking it handled stops the editor from also processing
        ' it.
        If e.KeyChar = Chr(13) Then
            ComprobarNombreEmpleado()
            e.Handled = True
        End If
    End Sub

    Private Sub AddEmployeeButton_Click(sender As Object, e As EventArgs) Handles AddEmployeeButton.Click
        ComprobarNombreEmpleado()
    End Sub

    Private Sub RemoveEmployeeButton_Click(sender As Object, e As EventArgs) Handles RemoveEmployeeButton.Click
        If EmployeeGrid.Rows.Count > 0 AndAlso EmployeeGrid.ActiveRow IsNot Nothing Then
            ' Passing False deletes the row without a confirmation prompt.
            EmployeeGrid.ActiveRow.Delete(False)

            ' Dejamos Activa la ultima Fila
            If EmployeeGrid.Rows.Count > 0 Then
                ' After a delete the last remaining row becomes active; deleting row 2 of 3, for
                ' example, leaves 2 rows and activates index 1, the former third row.
                EmployeeGrid.ActiveRow = EmployeeGrid.Rows(EmployeeGrid.Rows.Count - 1)
            End If

        End If

    End Sub

    Private Sub ComprobarNombreEmpleado()
        ' Empty text adds nothing, but text made only of spaces is still added as a name.
        If Not String.IsNullOrEmpty(EmployeeNameEditor.Text) Then

            Dim nrowNuevo As Infragistics.Win.UltraWinGrid.UltraGridRow

            Dim nCodigo As Integer = SiguienteCodigo()

            nrowNuevo = EmployeeGrid.DisplayLayout.Bands(0).AddNew()
            ' The new row gets one more than the highest Codigo already in the grid.
            nrowNuevo.Cells("Codigo").Value = nCodigo
            nrowNuevo.Cells("Descripcion").Value = EmployeeNameEditor.Text

            EmployeeNameEditor.Text = ""
        End If
    End Sub

    Private Function SiguienteCodigo() As Integer
        Dim nMax As Integer = 0
        For Each nrow As Infragistics.Win.UltraWinGrid.UltraGridRow In EmployeeGrid.Rows
            Dim oValor As Object = nrow.Cells("Codigo").Value
            ' Blank or DBNull codes are skipped; codes 1, 4 and a blank give 5, and an empty grid
            ' gives 1.
            If oValor IsNot Nothing AndAlso Not IsDBNull(oValor) Then
                nMax = Math.Max(nMax, Convert.ToInt32(oValor))
            End If
        Next
        Return nMax + 1
    End Function

End Class
