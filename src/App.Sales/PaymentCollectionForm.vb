Imports CapaDatos_Gestion
Imports CapaRecursos
Imports CapaUtil
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports FormsBasicos
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinCalcManager
Imports ReportUtilCRXI
''' <summary>
''' Formulario de cobro de facturas
''' </summary>
Public Class PaymentCollectionForm

#Region "Variables del Formulario"

    Dim _FilaFpVto As DsFacturasGestion.FacturasVenta_VtoRow

    Dim _ImporteCobrado As Decimal

    ''' <summary>
    ''' Stays Nothing until YTableAdapter is set; both restore processes pass it to the grid.
    ''' </summary>
    Dim ta As zTableAdapter

    Dim _Fila As Infragistics.Win.UltraWinGrid.UltraGridRow

    Dim _PermisoPlasticos As Object

    Dim _FechaFiltro As DateTime

    Dim _ImporteTotal As Decimal

    Dim _FilasTotal As Integer

    Dim _ImporteSeleccionado As Decimal

    Dim _LineasOpciones As String()

    ''' <summary>
    ''' Regarga Documentos cuando ha finalizado la grabación
    ''' </summary>
    Dim _RecargaDocumentos As Date()

    ''' <summary>
    ''' Toma el Importe de cada Documento del Grid
    ''' </summary>
    Dim _ImporteFra As Decimal()

    ''' <summary>
    ''' Toma el pendiente de cada Documento del Grid
    ''' </summary>
    Dim _PendienteCalc As Decimal()


    ''' <summary>
    ''' Usado para calcular a partir del Grid de Seleccionados
    ''' y guardado el importe en el campo Cobro_Desde_Tpv
    ''' </summary>
    Dim _CobroTpvCobrado As Decimal()

    Dim _TotPendiente As Decimal

    Dim _ImporteAbonado As Decimal

    Dim _GestorDelegadoSeleccionado As Boolean



#End Region

    ''' <summary>
    ''' Saber si ha Seleccionado el Gestor o, si en su defecto, el Delegado
    ''' </summary>
    Property GestorDelegadoSeleccionado() As Boolean
        Get
            Return _GestorDelegadoSeleccionado
        End Get
        Set(ByVal value As Boolean)
            _GestorDelegadoSeleccionado = value
        End Set
    End Property




    ''' <summary>
    ''' Da el valor a los Importes que se van a cobrar en TPV 
    ''' </summary>
    Property TotPendiente() As Decimal
        Get
            Return _TotPendiente
        End Get
        Set(ByVal value As Decimal)
            _TotPendiente = value
        End Set
    End Property

    ''' <summary>
    ''' Array que contiene el Importe que se va entregar a Tpv para ese documento
    ''' </summary>
    Property ArrayCobroTpvTotal() As Decimal()
        Get
            ' Returns the stored array itself, so a caller that changes its elements changes what
            ' the form holds.
            Return _CobroTpvCobrado
        End Get
        Set(ByVal value As Decimal())
            _CobroTpvCobrado = value
        End Set
    End Property


    ''' <summary>
    ''' Campo que obtiene el Importe Pendiente del Documento seleccionado
    ''' </summary>
    Property ArrayPendiente() As Decimal()
        Get
            Return _PendienteCalc
        End Get
        Set(ByVal value As Decimal())
            _PendienteCalc = value
        End Set
    End Property


    ''' <summary>
    ''' Array que obtiene el importe de la Factura de cada fila del Grid
    ''' </summary>
    Property ArrayImporteFra() As Decimal()
        Get
            Return _ImporteFra
        End Get
        Set(ByVal value As Decimal())
            _ImporteFra = value
        End Set
    End Property


    ''' <summary>
    ''' Array que guarda la Fecha de los documentos para la recarga del Grid
    ''' </summary>
    Property ArrayFechaDoc() As DateTime()

        Get
            ' Same rule: the form and the caller share one array, so changes made on either side
            ' are seen by the other.
            Return _RecargaDocumentos
        End Get
        Set(ByVal value As DateTime())
            _RecargaDocumentos = value
        End Set
    End Property


    ''' <summary>
    ''' Se usa para destinar las opciones de la busqueda de documentos
    ''' a Todos los documentos o Unicamente los Pendientes
    ''' </summary>
    Property LineaOpcion() As String()
        Get
            Return _LineasOpciones
        End Get
        Set(ByVal value As String())
            _LineasOpciones = value
        End Set

    End Property


    ''' <summary>
    ''' Variable que suma el conjunto de documentos que nos va a entregar Tpv
    ''' </summary>
    Property ImporteSeleccionado() As Decimal
        Get
            Return _ImporteSeleccionado
        End Get
        Set(ByVal value As Decimal)
            _ImporteSeleccionado = value
        End Set
    End Property

    ''' <summary>
    ''' Variable que muestra el total de las filas por las que va a la caja, utilizada
    ''' para su uso en el botón del Cajón Universal (tpvBase)
    ''' </summary>
    Property FilasTotales() As Integer
        Get
            Return _FilasTotal
        End Get
        Set(ByVal value As Integer)
            _FilasTotal = value
        End Set
    End Property

    ''' <summary>
    ''' Propiedad que guarda y da la fecha para buscar documentos, de Campo_date1
    ''' </summary>
    Property FechaFiltro() As DateTime
        Get
            Return _FechaFiltro
        End Get
        Set(ByVal value As DateTime)
            _FechaFiltro = value
        End Set
    End Property

    Property PermisoPlasticos() As Object
        Get
            Return _PermisoPlasticos
        End Get
        Set(ByVal value As Object)
            _PermisoPlasticos = value
        End Set
    End Property
    Property FilaSeleccionada() As Infragistics.Win.UltraWinGrid.UltraGridRow
        Get
            Return _Fila
        End Get
        Set(ByVal value As Infragistics.Win.UltraWinGrid.UltraGridRow)
            _Fila = value
        End Set
    End Property

    ''' <summary>
    ''' Recibimos el Objeto TableAdapter de PVentas que tiene la conexión con la BD
    ''' </summary>
    Public Shadows WriteOnly Property YTableAdapter() As zTableAdapter
        Set(ByVal Value As zTableAdapter)
            ' Set this before any edit starts, since the restore processes use it.
            ta = Value
        End Set
    End Property


    ''' <summary>
    ''' Recibimos la Fila que nos determina la Factura Pendiente 
    ''' </summary>
    Property FilaSeleccionadaFPVto() As DsFacturasGestion.FacturasVenta_VtoRow
        Get
            ' Nothing means no due-date row has been passed in, which lets the focus handler move
            ' focus to the customer code.
            Return _FilaFpVto
        End Get
        Set(ByVal value As DsFacturasGestion.FacturasVenta_VtoRow)
            _FilaFpVto = value
        End Set
    End Property

    ''' <summary>
    ''' Propiedad que nos obtiene el Importe total de las filas seleccionadas y que vamos a cobrar
    ''' </summary>
    Property ImporteCobrado() As Decimal
        Get
            Return _ImporteCobrado
        End Get
        Set(ByVal value As Decimal)
            _ImporteCobrado = value
        End Set
    End Property

#Region "Inicializar Datos"

    ''' <summary>
    ''' Recuperamos el Valor inicial de los campos a Modificar
    ''' </summary>
    Protected Sub ProcesoRecuperarValoresAntesModificar()

        Dim pOpciones() As String
        ' Erase on the array just declared leaves it Nothing, so the grid call below receives no
        ' options array.
        Erase pOpciones

        'Recuperamos los valores iniciales de los campos Modificable del Grid

        Me.Grid.RecuperarValoresUltimoSelecionadoModificarExtra(Me.ta, pOpciones)


    End Sub

    ''' <summary>
    ''' Heredamos el Recuperar datos que ya trae el control, lo que hacemos es
    ''' Que guardemos los datos que tenia el grid e Importante, adjuntar los que 
    ''' se hayan Insertado, Actualizado y Borrado
    ''' </summary>
    Protected Sub ProcesoRecuperarValoresDespuesModificar()

        'Recuperamos los valores iniciales de los campos Modificable del Grid
        Grid.RecuperarDatosModificarExtra(ta)

        'Trabajamos por defecto el Botón de Modificación 

        BotonModificarRegistro()

    End Sub


#End Region


    ''' <summary>
    ''' Recuperamos el valor inicial de la fila seleccionada solo si es fila modificable
    ''' </summary>
    Private Sub GuardarFilaTeclado1() Handles Me.AlRecuperarFilaSeleccionada, Grid.AlActualizarPieSeleccion

        ' This handler runs both when the base form restores the selected row and when the grid
        ' refreshes its selection footer, so the blocked-cell check runs on each of them.
        Me.Grid.EvitarModificarCeldasBloqueadas(Me.Grid.ActiveRow)

        'Que no cambie la selección en el Grid si la Fila seleccionada está 
        'Marcada para cobrar en Tpv 
        If _FilaFpVto Is Nothing Then
            ' Focus moves to the customer code only while no due-date row has been passed in
            ' through FilaSeleccionadaFPVto; once one is set, this handler leaves the focus where
            ' it is.
            Me.CodCliente.Focus()
        End If


    End Sub


#Region "Dar Formato a las minimascaras decimales del Grid"

    ''' <summary>
    ''' Declara el formato de fecha que va a tener Fecha_Pago en el Grid
    ''' </summary>
    Private Sub Grid_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Grid.DoubleClickRow
        ' The mask is set only on the double-clicked row's own cell, each time it is
        ' double-clicked; other rows keep the column's mask.
        e.Row.Cells("Fecha_Pago").MaskInput = "{LOC}dd-mm-yyyy"
    End Sub



#End Region

#Region "Boton Eliminar"
    ''' <summary>
    ''' The delete step has no body, so deleting does nothing on this form.
    ''' </summary>
    Protected Sub ProcesoBorrarRegistro()

    End Sub
#End Region


    Private Sub PaymentCollectionForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing


        ' A form with no changes closes without asking.
        If (Me.Modificado) Then

            ' A YesNo box answers only Yes or No. Yes lets the form close; any other answer
            ' cancels the close and keeps the changes on screen.
            Select Case MessageBox.Show("Se han modificado los datos, ¿Desea continuar?", "Cobrar Facturas", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Case DialogResult.Yes
                Case Else
                    e.Cancel = True
            End Select

        End If


    End Sub

End Class
