Option Strict Off
Option Explicit On

' Typed DataSet DsConfigGalvonia: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigGalvonia

    Public Delegate Sub Config_GalvoniaRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_GalvoniaRowChangeEvent)

    Public Delegate Sub Plantilla_GalvoniaRowChangeEventHandler(ByVal sender As Object, ByVal e As Plantilla_GalvoniaRowChangeEvent)

    Public Delegate Sub Plantilla_Galvonia_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Plantilla_Galvonia_LineasRowChangeEvent)

    Public Delegate Sub PlantillaGalvoniaArticulosVisualesRowChangeEventHandler(ByVal sender As Object, ByVal e As PlantillaGalvoniaArticulosVisualesRowChangeEvent)

    Public Delegate Sub PlantillaGalvoniaDepartamentosVisualesRowChangeEventHandler(ByVal sender As Object, ByVal e As PlantillaGalvoniaDepartamentosVisualesRowChangeEvent)

    Partial Public Class Config_GalvoniaDataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Puerto_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto_Serie
            End Get
        End Property

        Public ReadOnly Property Num_Serie_Handy1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Handy1
            End Get
        End Property

        Public ReadOnly Property Num_Serie_Handy2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Handy2
            End Get
        End Property

        Public ReadOnly Property Num_Serie_Handy3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Handy3
            End Get
        End Property

        Public ReadOnly Property Num_Serie_Handy4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Handy4
            End Get
        End Property

        Public ReadOnly Property Num_Serie_Handy5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Handy5
            End Get
        End Property

        Public ReadOnly Property Num_Serie_Handy6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Handy6
            End Get
        End Property

        Public ReadOnly Property Num_Serie_Handy7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Handy7
            End Get
        End Property

        Public ReadOnly Property Num_Serie_Handy8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Handy8
            End Get
        End Property

        Public ReadOnly Property Num_Serie_Handy9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Handy9
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio1
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio2
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio3
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio4
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio5
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio6
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio7
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio8
            End Get
        End Property

        Public ReadOnly Property Grupo_Obligatorio9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio9
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio1
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio2
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio3
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio4
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio5
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio6
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio7
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio8
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio9
            End Get
        End Property

        Public ReadOnly Property Printer_Station1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrinter_Station1
            End Get
        End Property

        Public ReadOnly Property Printer_Station2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrinter_Station2
            End Get
        End Property

        Public ReadOnly Property Printer_Station3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrinter_Station3
            End Get
        End Property

        Public ReadOnly Property Printer_Station4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrinter_Station4
            End Get
        End Property

        Public ReadOnly Property Printer_Station5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrinter_Station5
            End Get
        End Property

        Public ReadOnly Property Activar_Modo_DemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Modo_Demo
            End Get
        End Property

        Public ReadOnly Property G1_Grupo_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Grupo_Activo
            End Get
        End Property

        Public ReadOnly Property G1_Num_PlantillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Num_Plantilla
            End Get
        End Property

        Public ReadOnly Property G1_Num_Perfil_DepArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Num_Perfil_DepArt
            End Get
        End Property

        Public ReadOnly Property G1_Ticket_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Ticket_Barra
            End Get
        End Property

        Public ReadOnly Property G1_Impresora_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Impresora_TicBarra
            End Get
        End Property

        Public ReadOnly Property G1_Diseno_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Diseno_TicBarra
            End Get
        End Property

        Public ReadOnly Property G1_Impresora_Comprobante_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Impresora_Comprobante_TicBarra
            End Get
        End Property

        Public ReadOnly Property G1_Diseno_Comprobante_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Diseno_Comprobante_TicBarra
            End Get
        End Property

        Public ReadOnly Property G1_Ticket_MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Ticket_Mesa
            End Get
        End Property

        Public ReadOnly Property G1_Impresora_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Impresora_TicMesa
            End Get
        End Property

        Public ReadOnly Property G1_Diseno_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Diseno_TicMesa
            End Get
        End Property

        Public ReadOnly Property G1_Impresora_Comprobante_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Impresora_Comprobante_TicMesa
            End Get
        End Property

        Public ReadOnly Property G1_Diseno_Comprobante_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Diseno_Comprobante_TicMesa
            End Get
        End Property

        Public ReadOnly Property G1_Salon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Salon1
            End Get
        End Property

        Public ReadOnly Property G1_Salon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Salon2
            End Get
        End Property

        Public ReadOnly Property G1_Salon3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Salon3
            End Get
        End Property

        Public ReadOnly Property G1_Salon4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Salon4
            End Get
        End Property

        Public ReadOnly Property G1_Salon5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Salon5
            End Get
        End Property

        Public ReadOnly Property G1_Peticion_ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Peticion_Comensales
            End Get
        End Property

        Public ReadOnly Property G1_Aplicar_Hora_FelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Aplicar_Hora_Feliz
            End Get
        End Property

        Public ReadOnly Property G1_Edicion_Aut_MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Edicion_Aut_Menu
            End Get
        End Property

        Public ReadOnly Property G1_Edicion_Aut_FastFoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Edicion_Aut_FastFood
            End Get
        End Property

        Public ReadOnly Property G1_Peticion_CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Peticion_Cambio
            End Get
        End Property

        Public ReadOnly Property G2_Grupo_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Grupo_Activo
            End Get
        End Property

        Public ReadOnly Property G2_Num_PlantillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Num_Plantilla
            End Get
        End Property

        Public ReadOnly Property G2_Num_Perfil_DepArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Num_Perfil_DepArt
            End Get
        End Property

        Public ReadOnly Property G2_Ticket_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Ticket_Barra
            End Get
        End Property

        Public ReadOnly Property G2_Impresora_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Impresora_TicBarra
            End Get
        End Property

        Public ReadOnly Property G2_Diseno_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Diseno_TicBarra
            End Get
        End Property

        Public ReadOnly Property G2_Impresora_Comprobante_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Impresora_Comprobante_TicBarra
            End Get
        End Property

        Public ReadOnly Property G2_Diseno_Comprobante_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Diseno_Comprobante_TicBarra
            End Get
        End Property

        Public ReadOnly Property G2_Ticket_MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Ticket_Mesa
            End Get
        End Property

        Public ReadOnly Property G2_Impresora_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Impresora_TicMesa
            End Get
        End Property

        Public ReadOnly Property G2_Diseno_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Diseno_TicMesa
            End Get
        End Property

        Public ReadOnly Property G2_Impresora_Comprobante_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Impresora_Comprobante_TicMesa
            End Get
        End Property

        Public ReadOnly Property G2_Diseno_Comprobante_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Diseno_Comprobante_TicMesa
            End Get
        End Property

        Public ReadOnly Property G2_Salon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Salon1
            End Get
        End Property

        Public ReadOnly Property G2_Salon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Salon2
            End Get
        End Property

        Public ReadOnly Property G2_Salon3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Salon3
            End Get
        End Property

        Public ReadOnly Property G2_Salon4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Salon4
            End Get
        End Property

        Public ReadOnly Property G2_Salon5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Salon5
            End Get
        End Property

        Public ReadOnly Property G2_Peticion_ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Peticion_Comensales
            End Get
        End Property

        Public ReadOnly Property G2_Aplicar_Hora_FelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Aplicar_Hora_Feliz
            End Get
        End Property

        Public ReadOnly Property G2_Edicion_Aut_MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Edicion_Aut_Menu
            End Get
        End Property

        Public ReadOnly Property G2_Edicion_Aut_FastFoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Edicion_Aut_FastFood
            End Get
        End Property

        Public ReadOnly Property G2_Peticion_CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Peticion_Cambio
            End Get
        End Property

        Public ReadOnly Property G3_Grupo_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Grupo_Activo
            End Get
        End Property

        Public ReadOnly Property G3_Num_PlantillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Num_Plantilla
            End Get
        End Property

        Public ReadOnly Property G3_Num_Perfil_DepArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Num_Perfil_DepArt
            End Get
        End Property

        Public ReadOnly Property G3_Ticket_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Ticket_Barra
            End Get
        End Property

        Public ReadOnly Property G3_Impresora_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Impresora_TicBarra
            End Get
        End Property

        Public ReadOnly Property G3_Diseno_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Diseno_TicBarra
            End Get
        End Property

        Public ReadOnly Property G3_Impresora_Comprobante_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Impresora_Comprobante_TicBarra
            End Get
        End Property

        Public ReadOnly Property G3_Diseno_Comprobante_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Diseno_Comprobante_TicBarra
            End Get
        End Property

        Public ReadOnly Property G3_Ticket_MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Ticket_Mesa
            End Get
        End Property

        Public ReadOnly Property G3_Impresora_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Impresora_TicMesa
            End Get
        End Property

        Public ReadOnly Property G3_Diseno_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Diseno_TicMesa
            End Get
        End Property

        Public ReadOnly Property G3_Impresora_Comprobante_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Impresora_Comprobante_TicMesa
            End Get
        End Property

        Public ReadOnly Property G3_Diseno_Comprobante_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Diseno_Comprobante_TicMesa
            End Get
        End Property

        Public ReadOnly Property G3_Salon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Salon1
            End Get
        End Property

        Public ReadOnly Property G3_Salon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Salon2
            End Get
        End Property

        Public ReadOnly Property G3_Salon3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Salon3
            End Get
        End Property

        Public ReadOnly Property G3_Salon4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Salon4
            End Get
        End Property

        Public ReadOnly Property G3_Salon5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Salon5
            End Get
        End Property

        Public ReadOnly Property G3_Peticion_ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Peticion_Comensales
            End Get
        End Property

        Public ReadOnly Property G3_Aplicar_Hora_FelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Aplicar_Hora_Feliz
            End Get
        End Property

        Public ReadOnly Property G3_Edicion_Aut_MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Edicion_Aut_Menu
            End Get
        End Property

        Public ReadOnly Property G3_Edicion_Aut_FastFoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Edicion_Aut_FastFood
            End Get
        End Property

        Public ReadOnly Property G3_Peticion_CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Peticion_Cambio
            End Get
        End Property

        Public ReadOnly Property ForzadoSolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForzadoSol
            End Get
        End Property

        Public ReadOnly Property G1_DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Descripcion
            End Get
        End Property

        Public ReadOnly Property G2_DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Descripcion
            End Get
        End Property

        Public ReadOnly Property G3_DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Descripcion
            End Get
        End Property

        Public ReadOnly Property G1_Modo_Nombres_LargosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Modo_Nombres_Largos
            End Get
        End Property

        Public ReadOnly Property G2_Modo_Nombres_LargosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Modo_Nombres_Largos
            End Get
        End Property

        Public ReadOnly Property G3_Modo_Nombres_LargosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Modo_Nombres_Largos
            End Get
        End Property

        Public ReadOnly Property G1_Visualizar_Nivel_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Visualizar_Nivel_Comandas
            End Get
        End Property

        Public ReadOnly Property G2_Visualizar_Nivel_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Visualizar_Nivel_Comandas
            End Get
        End Property

        Public ReadOnly Property G3_Visualizar_Nivel_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Visualizar_Nivel_Comandas
            End Get
        End Property

        Public ReadOnly Property G1_Pago_DirectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Pago_Directo
            End Get
        End Property

        Public ReadOnly Property G2_Pago_DirectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Pago_Directo
            End Get
        End Property

        Public ReadOnly Property G3_Pago_DirectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Pago_Directo
            End Get
        End Property

        Public ReadOnly Property G1_No_Permitir_Cambio_Empleado_Por_OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_No_Permitir_Cambio_Empleado_Por_Operacion
            End Get
        End Property

        Public ReadOnly Property G2_No_Permitir_Cambio_Empleado_Por_OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_No_Permitir_Cambio_Empleado_Por_Operacion
            End Get
        End Property

        Public ReadOnly Property G3_No_Permitir_Cambio_Empleado_Por_OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_No_Permitir_Cambio_Empleado_Por_Operacion
            End Get
        End Property

        Public ReadOnly Property TipoConexionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoConexion
            End Get
        End Property

        Public ReadOnly Property G1_Obligatorio_EntrarComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Obligatorio_EntrarComensales
            End Get
        End Property

        Public ReadOnly Property G2_Obligatorio_EntrarComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG2_Obligatorio_EntrarComensales
            End Get
        End Property

        Public ReadOnly Property G3_Obligatorio_EntrarComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG3_Obligatorio_EntrarComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_GalvoniaRow
            Get
                Return CType(Me.Rows(index),Config_GalvoniaRow)
            End Get
        End Property

        Public Overloads Sub AddConfig_GalvoniaRow(ByVal row As Config_GalvoniaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_GalvoniaRow(ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Puerto_Serie As Decimal, ByVal Num_Serie_Handy1 As Decimal, ByVal Num_Serie_Handy2 As Decimal, ByVal Num_Serie_Handy3 As Decimal, ByVal Num_Serie_Handy4 As Decimal, ByVal Num_Serie_Handy5 As Decimal, ByVal Num_Serie_Handy6 As Decimal, ByVal Num_Serie_Handy7 As Decimal, ByVal Num_Serie_Handy8 As Decimal, ByVal Num_Serie_Handy9 As Decimal, ByVal Grupo_Obligatorio1 As Decimal, ByVal Grupo_Obligatorio2 As Decimal, ByVal Grupo_Obligatorio3 As Decimal, ByVal Grupo_Obligatorio4 As Decimal, ByVal Grupo_Obligatorio5 As Decimal, ByVal Grupo_Obligatorio6 As Decimal, ByVal Grupo_Obligatorio7 As Decimal, ByVal Grupo_Obligatorio8 As Decimal, ByVal Grupo_Obligatorio9 As Decimal, ByVal Camarero_Obligatorio1 As Decimal, ByVal Camarero_Obligatorio2 As Decimal, ByVal Camarero_Obligatorio3 As Decimal, ByVal Camarero_Obligatorio4 As Decimal, ByVal Camarero_Obligatorio5 As Decimal, ByVal Camarero_Obligatorio6 As Decimal, ByVal Camarero_Obligatorio7 As Decimal, ByVal Camarero_Obligatorio8 As Decimal, ByVal Camarero_Obligatorio9 As Decimal, ByVal Printer_Station1 As Decimal, ByVal Printer_Station2 As Decimal, ByVal Printer_Station3 As Decimal, ByVal Printer_Station4 As Decimal, ByVal Printer_Station5 As Decimal, ByVal Activar_Modo_Demo As Boolean, ByVal G1_Grupo_Activo As Boolean, ByVal G1_Num_Plantilla As Decimal, ByVal G1_Num_Perfil_DepArt As Decimal, ByVal G1_Ticket_Barra As Boolean, ByVal G1_Impresora_TicBarra As Decimal, ByVal G1_Diseno_TicBarra As String, ByVal G1_Impresora_Comprobante_TicBarra As Decimal, ByVal G1_Diseno_Comprobante_TicBarra As String, ByVal G1_Ticket_Mesa As Boolean, ByVal G1_Impresora_TicMesa As Decimal, ByVal G1_Diseno_TicMesa As String, ByVal G1_Impresora_Comprobante_TicMesa As Decimal, ByVal G1_Diseno_Comprobante_TicMesa As String, ByVal G1_Salon1 As Decimal, ByVal G1_Salon2 As Decimal, ByVal G1_Salon3 As Decimal, ByVal G1_Salon4 As Decimal, ByVal G1_Salon5 As Decimal, ByVal G1_Peticion_Comensales As Boolean, ByVal G1_Aplicar_Hora_Feliz As Boolean, ByVal G1_Edicion_Aut_Menu As Boolean, ByVal G1_Edicion_Aut_FastFood As Boolean, ByVal G1_Peticion_Cambio As Boolean, ByVal G2_Grupo_Activo As Boolean, ByVal G2_Num_Plantilla As Decimal, ByVal G2_Num_Perfil_DepArt As Decimal, ByVal G2_Ticket_Barra As Boolean, ByVal G2_Impresora_TicBarra As Decimal, ByVal G2_Diseno_TicBarra As String, ByVal G2_Impresora_Comprobante_TicBarra As Decimal, ByVal G2_Diseno_Comprobante_TicBarra As String, ByVal G2_Ticket_Mesa As Boolean, ByVal G2_Impresora_TicMesa As Decimal, ByVal G2_Diseno_TicMesa As String, ByVal G2_Impresora_Comprobante_TicMesa As Decimal, ByVal G2_Diseno_Comprobante_TicMesa As String, ByVal G2_Salon1 As Decimal, ByVal G2_Salon2 As Decimal, ByVal G2_Salon3 As Decimal, ByVal G2_Salon4 As Decimal, ByVal G2_Salon5 As Decimal, ByVal G2_Peticion_Comensales As Boolean, ByVal G2_Aplicar_Hora_Feliz As Boolean, ByVal G2_Edicion_Aut_Menu As Boolean, ByVal G2_Edicion_Aut_FastFood As Boolean, ByVal G2_Peticion_Cambio As Boolean, ByVal G3_Grupo_Activo As Boolean, ByVal G3_Num_Plantilla As Decimal, ByVal G3_Num_Perfil_DepArt As Decimal, ByVal G3_Ticket_Barra As Boolean, ByVal G3_Impresora_TicBarra As Decimal, ByVal G3_Diseno_TicBarra As String, ByVal G3_Impresora_Comprobante_TicBarra As Decimal, ByVal G3_Diseno_Comprobante_TicBarra As String, ByVal G3_Ticket_Mesa As Boolean, ByVal G3_Impresora_TicMesa As Decimal, ByVal G3_Diseno_TicMesa As String, ByVal G3_Impresora_Comprobante_TicMesa As Decimal, ByVal G3_Diseno_Comprobante_TicMesa As String, ByVal G3_Salon1 As Decimal, ByVal G3_Salon2 As Decimal, ByVal G3_Salon3 As Decimal, ByVal G3_Salon4 As Decimal, ByVal G3_Salon5 As Decimal, ByVal G3_Peticion_Comensales As Boolean, ByVal G3_Aplicar_Hora_Feliz As Boolean, ByVal G3_Edicion_Aut_Menu As Boolean, ByVal G3_Edicion_Aut_FastFood As Boolean, ByVal G3_Peticion_Cambio As Boolean, ByVal ForzadoSol As Boolean, ByVal G1_Descripcion As String, ByVal G2_Descripcion As String, ByVal G3_Descripcion As String, ByVal G1_Modo_Nombres_Largos As Boolean, ByVal G2_Modo_Nombres_Largos As Boolean, ByVal G3_Modo_Nombres_Largos As Boolean, ByVal G1_Visualizar_Nivel_Comandas As Boolean, ByVal G2_Visualizar_Nivel_Comandas As Boolean, ByVal G3_Visualizar_Nivel_Comandas As Boolean, ByVal G1_Pago_Directo As Decimal, ByVal G2_Pago_Directo As Decimal, ByVal G3_Pago_Directo As Decimal, ByVal G1_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal G2_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal G3_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal TipoConexion As Decimal, ByVal G1_Obligatorio_EntrarComensales As Boolean, ByVal G2_Obligatorio_EntrarComensales As Boolean, ByVal G3_Obligatorio_EntrarComensales As Boolean) As Config_GalvoniaRow
            Dim rowConfig_GalvoniaRow As Config_GalvoniaRow = CType(Me.NewRow,Config_GalvoniaRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Descripcion, Puerto_Serie, Num_Serie_Handy1, Num_Serie_Handy2, Num_Serie_Handy3, Num_Serie_Handy4, Num_Serie_Handy5, Num_Serie_Handy6, Num_Serie_Handy7, Num_Serie_Handy8, Num_Serie_Handy9, Grupo_Obligatorio1, Grupo_Obligatorio2, Grupo_Obligatorio3, Grupo_Obligatorio4, Grupo_Obligatorio5, Grupo_Obligatorio6, Grupo_Obligatorio7, Grupo_Obligatorio8, Grupo_Obligatorio9, Camarero_Obligatorio1, Camarero_Obligatorio2, Camarero_Obligatorio3, Camarero_Obligatorio4, Camarero_Obligatorio5, Camarero_Obligatorio6, Camarero_Obligatorio7, Camarero_Obligatorio8, Camarero_Obligatorio9, Printer_Station1, Printer_Station2, Printer_Station3, Printer_Station4, Printer_Station5, Activar_Modo_Demo, G1_Grupo_Activo, G1_Num_Plantilla, G1_Num_Perfil_DepArt, G1_Ticket_Barra, G1_Impresora_TicBarra, G1_Diseno_TicBarra, G1_Impresora_Comprobante_TicBarra, G1_Diseno_Comprobante_TicBarra, G1_Ticket_Mesa, G1_Impresora_TicMesa, G1_Diseno_TicMesa, G1_Impresora_Comprobante_TicMesa, G1_Diseno_Comprobante_TicMesa, G1_Salon1, G1_Salon2, G1_Salon3, G1_Salon4, G1_Salon5, G1_Peticion_Comensales, G1_Aplicar_Hora_Feliz, G1_Edicion_Aut_Menu, G1_Edicion_Aut_FastFood, G1_Peticion_Cambio, G2_Grupo_Activo, G2_Num_Plantilla, G2_Num_Perfil_DepArt, G2_Ticket_Barra, G2_Impresora_TicBarra, G2_Diseno_TicBarra, G2_Impresora_Comprobante_TicBarra, G2_Diseno_Comprobante_TicBarra, G2_Ticket_Mesa, G2_Impresora_TicMesa, G2_Diseno_TicMesa, G2_Impresora_Comprobante_TicMesa, G2_Diseno_Comprobante_TicMesa, G2_Salon1, G2_Salon2, G2_Salon3, G2_Salon4, G2_Salon5, G2_Peticion_Comensales, G2_Aplicar_Hora_Feliz, G2_Edicion_Aut_Menu, G2_Edicion_Aut_FastFood, G2_Peticion_Cambio, G3_Grupo_Activo, G3_Num_Plantilla, G3_Num_Perfil_DepArt, G3_Ticket_Barra, G3_Impresora_TicBarra, G3_Diseno_TicBarra, G3_Impresora_Comprobante_TicBarra, G3_Diseno_Comprobante_TicBarra, G3_Ticket_Mesa, G3_Impresora_TicMesa, G3_Diseno_TicMesa, G3_Impresora_Comprobante_TicMesa, G3_Diseno_Comprobante_TicMesa, G3_Salon1, G3_Salon2, G3_Salon3, G3_Salon4, G3_Salon5, G3_Peticion_Comensales, G3_Aplicar_Hora_Feliz, G3_Edicion_Aut_Menu, G3_Edicion_Aut_FastFood, G3_Peticion_Cambio, ForzadoSol, G1_Descripcion, G2_Descripcion, G3_Descripcion, G1_Modo_Nombres_Largos, G2_Modo_Nombres_Largos, G3_Modo_Nombres_Largos, G1_Visualizar_Nivel_Comandas, G2_Visualizar_Nivel_Comandas, G3_Visualizar_Nivel_Comandas, G1_Pago_Directo, G2_Pago_Directo, G3_Pago_Directo, G1_No_Permitir_Cambio_Empleado_Por_Operacion, G2_No_Permitir_Cambio_Empleado_Por_Operacion, G3_No_Permitir_Cambio_Empleado_Por_Operacion, TipoConexion, G1_Obligatorio_EntrarComensales, G2_Obligatorio_EntrarComensales, G3_Obligatorio_EntrarComensales}
            rowConfig_GalvoniaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_GalvoniaRow)
            Return rowConfig_GalvoniaRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_GalvoniaRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_GalvoniaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_GalvoniaDataTable = CType(MyBase.Clone,Config_GalvoniaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_GalvoniaDataTable()
        End Function

        Public Function NewConfig_GalvoniaRow() As Config_GalvoniaRow
            Return CType(Me.NewRow,Config_GalvoniaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_GalvoniaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_GalvoniaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_GalvoniaRowChanged(Me, New Config_GalvoniaRowChangeEvent(CType(e.Row,Config_GalvoniaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_GalvoniaRowChanging(Me, New Config_GalvoniaRowChangeEvent(CType(e.Row,Config_GalvoniaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_GalvoniaRowDeleted(Me, New Config_GalvoniaRowChangeEvent(CType(e.Row,Config_GalvoniaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_GalvoniaRowDeleting(Me, New Config_GalvoniaRowChangeEvent(CType(e.Row,Config_GalvoniaRow), e.Action))
        End Sub

        Public Sub RemoveConfig_GalvoniaRow(ByVal row As Config_GalvoniaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_GalvoniaRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Galvonia As Config_GalvoniaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Galvonia = CType(Me.Table,Config_GalvoniaDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.TerminalColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.DescripcionColumn) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Grupo_Obligatorio1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio1' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Grupo_Obligatorio1Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Grupo_Obligatorio2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio2' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Grupo_Obligatorio2Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Grupo_Obligatorio3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio3' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Grupo_Obligatorio3Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Grupo_Obligatorio4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio4' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Grupo_Obligatorio4Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Grupo_Obligatorio5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio5' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Grupo_Obligatorio5Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Grupo_Obligatorio6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio6' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Grupo_Obligatorio6Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Grupo_Obligatorio7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio7' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Grupo_Obligatorio7Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Grupo_Obligatorio8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio8' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Grupo_Obligatorio8Column) = value
            End Set
        End Property

        Public Property Grupo_Obligatorio9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Grupo_Obligatorio9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Obligatorio9' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Grupo_Obligatorio9Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Camarero_Obligatorio1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio1' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Camarero_Obligatorio1Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Camarero_Obligatorio2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio2' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Camarero_Obligatorio2Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Camarero_Obligatorio3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio3' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Camarero_Obligatorio3Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Camarero_Obligatorio4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio4' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Camarero_Obligatorio4Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Camarero_Obligatorio5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio5' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Camarero_Obligatorio5Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Camarero_Obligatorio6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio6' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Camarero_Obligatorio6Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Camarero_Obligatorio7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio7' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Camarero_Obligatorio7Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Camarero_Obligatorio8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio8' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Camarero_Obligatorio8Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Camarero_Obligatorio9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio9' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Camarero_Obligatorio9Column) = value
            End Set
        End Property

        Public Property Activar_Modo_Demo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.Activar_Modo_DemoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Modo_Demo' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.Activar_Modo_DemoColumn) = value
            End Set
        End Property

        Public Property G1_Grupo_Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Grupo_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Grupo_Activo' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Grupo_ActivoColumn) = value
            End Set
        End Property

        Public Property G1_Num_Plantilla() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Num_PlantillaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Num_Plantilla' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Num_PlantillaColumn) = value
            End Set
        End Property

        Public Property G1_Num_Perfil_DepArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Num_Perfil_DepArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Num_Perfil_DepArt' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Num_Perfil_DepArtColumn) = value
            End Set
        End Property

        Public Property G1_Ticket_Barra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Ticket_BarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Ticket_Barra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Ticket_BarraColumn) = value
            End Set
        End Property

        Public Property G1_Impresora_TicBarra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Impresora_TicBarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Impresora_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Impresora_TicBarraColumn) = value
            End Set
        End Property

        Public Property G1_Diseno_TicBarra() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Diseno_TicBarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Diseno_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Diseno_TicBarraColumn) = value
            End Set
        End Property

        Public Property G1_Impresora_Comprobante_TicBarra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Impresora_Comprobante_TicBarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Impresora_Comprobante_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Impresora_Comprobante_TicBarraColumn) = value
            End Set
        End Property

        Public Property G1_Diseno_Comprobante_TicBarra() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Diseno_Comprobante_TicBarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Diseno_Comprobante_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Diseno_Comprobante_TicBarraColumn) = value
            End Set
        End Property

        Public Property G1_Ticket_Mesa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Ticket_MesaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Ticket_Mesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Ticket_MesaColumn) = value
            End Set
        End Property

        Public Property G1_Impresora_TicMesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Impresora_TicMesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Impresora_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Impresora_TicMesaColumn) = value
            End Set
        End Property

        Public Property G1_Diseno_TicMesa() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Diseno_TicMesaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Diseno_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Diseno_TicMesaColumn) = value
            End Set
        End Property

        Public Property G1_Impresora_Comprobante_TicMesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Impresora_Comprobante_TicMesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Impresora_Comprobante_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Impresora_Comprobante_TicMesaColumn) = value
            End Set
        End Property

        Public Property G1_Diseno_Comprobante_TicMesa() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Diseno_Comprobante_TicMesaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Diseno_Comprobante_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Diseno_Comprobante_TicMesaColumn) = value
            End Set
        End Property

        Public Property G1_Salon1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Salon1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Salon1' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Salon1Column) = value
            End Set
        End Property

        Public Property G1_Salon2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Salon2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Salon2' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Salon2Column) = value
            End Set
        End Property

        Public Property G1_Salon3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Salon3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Salon3' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Salon3Column) = value
            End Set
        End Property

        Public Property G1_Salon4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Salon4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Salon4' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Salon4Column) = value
            End Set
        End Property

        Public Property G1_Salon5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Salon5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Salon5' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Salon5Column) = value
            End Set
        End Property

        Public Property G1_Peticion_Comensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Peticion_ComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Peticion_Comensales' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Peticion_ComensalesColumn) = value
            End Set
        End Property

        Public Property G1_Aplicar_Hora_Feliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Aplicar_Hora_FelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Aplicar_Hora_Feliz' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Aplicar_Hora_FelizColumn) = value
            End Set
        End Property

        Public Property G1_Edicion_Aut_Menu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Edicion_Aut_MenuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Edicion_Aut_Menu' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Edicion_Aut_MenuColumn) = value
            End Set
        End Property

        Public Property G1_Edicion_Aut_FastFood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Edicion_Aut_FastFoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Edicion_Aut_FastFood' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Edicion_Aut_FastFoodColumn) = value
            End Set
        End Property

        Public Property G1_Peticion_Cambio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Peticion_CambioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Peticion_Cambio' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Peticion_CambioColumn) = value
            End Set
        End Property

        Public Property G2_Grupo_Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Grupo_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Grupo_Activo' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Grupo_ActivoColumn) = value
            End Set
        End Property

        Public Property G2_Num_Plantilla() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Num_PlantillaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Num_Plantilla' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Num_PlantillaColumn) = value
            End Set
        End Property

        Public Property G2_Num_Perfil_DepArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Num_Perfil_DepArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Num_Perfil_DepArt' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Num_Perfil_DepArtColumn) = value
            End Set
        End Property

        Public Property G2_Ticket_Barra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Ticket_BarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Ticket_Barra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Ticket_BarraColumn) = value
            End Set
        End Property

        Public Property G2_Impresora_TicBarra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Impresora_TicBarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Impresora_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Impresora_TicBarraColumn) = value
            End Set
        End Property

        Public Property G2_Diseno_TicBarra() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Diseno_TicBarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Diseno_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Diseno_TicBarraColumn) = value
            End Set
        End Property

        Public Property G2_Impresora_Comprobante_TicBarra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Impresora_Comprobante_TicBarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Impresora_Comprobante_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Impresora_Comprobante_TicBarraColumn) = value
            End Set
        End Property

        Public Property G2_Diseno_Comprobante_TicBarra() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Diseno_Comprobante_TicBarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Diseno_Comprobante_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Diseno_Comprobante_TicBarraColumn) = value
            End Set
        End Property

        Public Property G2_Ticket_Mesa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Ticket_MesaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Ticket_Mesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Ticket_MesaColumn) = value
            End Set
        End Property

        Public Property G2_Impresora_TicMesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Impresora_TicMesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Impresora_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Impresora_TicMesaColumn) = value
            End Set
        End Property

        Public Property G2_Diseno_TicMesa() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Diseno_TicMesaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Diseno_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Diseno_TicMesaColumn) = value
            End Set
        End Property

        Public Property G2_Impresora_Comprobante_TicMesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Impresora_Comprobante_TicMesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Impresora_Comprobante_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Impresora_Comprobante_TicMesaColumn) = value
            End Set
        End Property

        Public Property G2_Diseno_Comprobante_TicMesa() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Diseno_Comprobante_TicMesaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Diseno_Comprobante_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Diseno_Comprobante_TicMesaColumn) = value
            End Set
        End Property

        Public Property G2_Salon1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Salon1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Salon1' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Salon1Column) = value
            End Set
        End Property

        Public Property G2_Salon2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Salon2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Salon2' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Salon2Column) = value
            End Set
        End Property

        Public Property G2_Salon3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Salon3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Salon3' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Salon3Column) = value
            End Set
        End Property

        Public Property G2_Salon4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Salon4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Salon4' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Salon4Column) = value
            End Set
        End Property

        Public Property G2_Salon5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Salon5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Salon5' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Salon5Column) = value
            End Set
        End Property

        Public Property G2_Peticion_Comensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Peticion_ComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Peticion_Comensales' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Peticion_ComensalesColumn) = value
            End Set
        End Property

        Public Property G2_Aplicar_Hora_Feliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Aplicar_Hora_FelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Aplicar_Hora_Feliz' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Aplicar_Hora_FelizColumn) = value
            End Set
        End Property

        Public Property G2_Edicion_Aut_Menu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Edicion_Aut_MenuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Edicion_Aut_Menu' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Edicion_Aut_MenuColumn) = value
            End Set
        End Property

        Public Property G2_Edicion_Aut_FastFood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Edicion_Aut_FastFoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Edicion_Aut_FastFood' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Edicion_Aut_FastFoodColumn) = value
            End Set
        End Property

        Public Property G2_Peticion_Cambio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Peticion_CambioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Peticion_Cambio' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Peticion_CambioColumn) = value
            End Set
        End Property

        Public Property G3_Grupo_Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Grupo_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Grupo_Activo' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Grupo_ActivoColumn) = value
            End Set
        End Property

        Public Property G3_Num_Plantilla() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Num_PlantillaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Num_Plantilla' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Num_PlantillaColumn) = value
            End Set
        End Property

        Public Property G3_Num_Perfil_DepArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Num_Perfil_DepArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Num_Perfil_DepArt' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Num_Perfil_DepArtColumn) = value
            End Set
        End Property

        Public Property G3_Ticket_Barra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Ticket_BarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Ticket_Barra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Ticket_BarraColumn) = value
            End Set
        End Property

        Public Property G3_Impresora_TicBarra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Impresora_TicBarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Impresora_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Impresora_TicBarraColumn) = value
            End Set
        End Property

        Public Property G3_Diseno_TicBarra() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Diseno_TicBarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Diseno_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Diseno_TicBarraColumn) = value
            End Set
        End Property

        Public Property G3_Impresora_Comprobante_TicBarra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Impresora_Comprobante_TicBarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Impresora_Comprobante_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Impresora_Comprobante_TicBarraColumn) = value
            End Set
        End Property

        Public Property G3_Diseno_Comprobante_TicBarra() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Diseno_Comprobante_TicBarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Diseno_Comprobante_TicBarra' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Diseno_Comprobante_TicBarraColumn) = value
            End Set
        End Property

        Public Property G3_Ticket_Mesa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Ticket_MesaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Ticket_Mesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Ticket_MesaColumn) = value
            End Set
        End Property

        Public Property G3_Impresora_TicMesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Impresora_TicMesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Impresora_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Impresora_TicMesaColumn) = value
            End Set
        End Property

        Public Property G3_Diseno_TicMesa() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Diseno_TicMesaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Diseno_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Diseno_TicMesaColumn) = value
            End Set
        End Property

        Public Property G3_Impresora_Comprobante_TicMesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Impresora_Comprobante_TicMesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Impresora_Comprobante_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Impresora_Comprobante_TicMesaColumn) = value
            End Set
        End Property

        Public Property G3_Diseno_Comprobante_TicMesa() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Diseno_Comprobante_TicMesaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Diseno_Comprobante_TicMesa' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Diseno_Comprobante_TicMesaColumn) = value
            End Set
        End Property

        Public Property G3_Salon1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Salon1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Salon1' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Salon1Column) = value
            End Set
        End Property

        Public Property G3_Salon2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Salon2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Salon2' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Salon2Column) = value
            End Set
        End Property

        Public Property G3_Salon3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Salon3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Salon3' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Salon3Column) = value
            End Set
        End Property

        Public Property G3_Salon4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Salon4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Salon4' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Salon4Column) = value
            End Set
        End Property

        Public Property G3_Salon5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Salon5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Salon5' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Salon5Column) = value
            End Set
        End Property

        Public Property G3_Peticion_Comensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Peticion_ComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Peticion_Comensales' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Peticion_ComensalesColumn) = value
            End Set
        End Property

        Public Property G3_Aplicar_Hora_Feliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Aplicar_Hora_FelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Aplicar_Hora_Feliz' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Aplicar_Hora_FelizColumn) = value
            End Set
        End Property

        Public Property G3_Edicion_Aut_Menu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Edicion_Aut_MenuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Edicion_Aut_Menu' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Edicion_Aut_MenuColumn) = value
            End Set
        End Property

        Public Property G3_Edicion_Aut_FastFood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Edicion_Aut_FastFoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Edicion_Aut_FastFood' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Edicion_Aut_FastFoodColumn) = value
            End Set
        End Property

        Public Property G3_Peticion_Cambio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Peticion_CambioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Peticion_Cambio' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Peticion_CambioColumn) = value
            End Set
        End Property

        Public Property G1_Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Descripcion' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_DescripcionColumn) = value
            End Set
        End Property

        Public Property G2_Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Descripcion' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_DescripcionColumn) = value
            End Set
        End Property

        Public Property G3_Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Descripcion' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_DescripcionColumn) = value
            End Set
        End Property

        Public Property G1_Modo_Nombres_Largos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Modo_Nombres_LargosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Modo_Nombres_Largos' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Modo_Nombres_LargosColumn) = value
            End Set
        End Property

        Public Property G2_Modo_Nombres_Largos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Modo_Nombres_LargosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Modo_Nombres_Largos' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Modo_Nombres_LargosColumn) = value
            End Set
        End Property

        Public Property G3_Modo_Nombres_Largos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Modo_Nombres_LargosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Modo_Nombres_Largos' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Modo_Nombres_LargosColumn) = value
            End Set
        End Property

        Public Property G1_Visualizar_Nivel_Comandas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Visualizar_Nivel_ComandasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Visualizar_Nivel_Comandas' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Visualizar_Nivel_ComandasColumn) = value
            End Set
        End Property

        Public Property G2_Visualizar_Nivel_Comandas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Visualizar_Nivel_ComandasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Visualizar_Nivel_Comandas' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Visualizar_Nivel_ComandasColumn) = value
            End Set
        End Property

        Public Property G3_Visualizar_Nivel_Comandas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Visualizar_Nivel_ComandasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Visualizar_Nivel_Comandas' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Visualizar_Nivel_ComandasColumn) = value
            End Set
        End Property

        Public Property G1_Pago_Directo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Pago_DirectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Pago_Directo' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Pago_DirectoColumn) = value
            End Set
        End Property

        Public Property G2_Pago_Directo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Pago_DirectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Pago_Directo' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Pago_DirectoColumn) = value
            End Set
        End Property

        Public Property G3_Pago_Directo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Pago_DirectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Pago_Directo' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Pago_DirectoColumn) = value
            End Set
        End Property

        Public Property G1_No_Permitir_Cambio_Empleado_Por_Operacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_No_Permitir_Cambio_Empleado_Por_OperacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_No_Permitir_Cambio_Empleado_Por_Operacion' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_No_Permitir_Cambio_Empleado_Por_OperacionColumn) = value
            End Set
        End Property

        Public Property G2_No_Permitir_Cambio_Empleado_Por_Operacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_No_Permitir_Cambio_Empleado_Por_OperacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_No_Permitir_Cambio_Empleado_Por_Operacion' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_No_Permitir_Cambio_Empleado_Por_OperacionColumn) = value
            End Set
        End Property

        Public Property G3_No_Permitir_Cambio_Empleado_Por_Operacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_No_Permitir_Cambio_Empleado_Por_OperacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_No_Permitir_Cambio_Empleado_Por_Operacion' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_No_Permitir_Cambio_Empleado_Por_OperacionColumn) = value
            End Set
        End Property

        Public Property TipoConexion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.TipoConexionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoConexion' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.TipoConexionColumn) = value
            End Set
        End Property

        Public Property G1_Obligatorio_EntrarComensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G1_Obligatorio_EntrarComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Obligatorio_EntrarComensales' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G1_Obligatorio_EntrarComensalesColumn) = value
            End Set
        End Property

        Public Property G2_Obligatorio_EntrarComensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G2_Obligatorio_EntrarComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G2_Obligatorio_EntrarComensales' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G2_Obligatorio_EntrarComensalesColumn) = value
            End Set
        End Property

        Public Property G3_Obligatorio_EntrarComensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Galvonia.G3_Obligatorio_EntrarComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G3_Obligatorio_EntrarComensales' in table 'Config_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Galvonia.G3_Obligatorio_EntrarComensalesColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_GalvoniaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_GalvoniaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_GalvoniaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_GalvoniaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Plantilla_GalvoniaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Plantilla_GalvoniaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Plantilla_Galvonia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Plantilla_GalvoniaRow
            Get
                Return CType(Me.Rows(index),Plantilla_GalvoniaRow)
            End Get
        End Property

        Public Event Plantilla_GalvoniaRowChanging As Plantilla_GalvoniaRowChangeEventHandler

        Public Event Plantilla_GalvoniaRowChanged As Plantilla_GalvoniaRowChangeEventHandler

        Public Event Plantilla_GalvoniaRowDeleting As Plantilla_GalvoniaRowChangeEventHandler

        Public Event Plantilla_GalvoniaRowDeleted As Plantilla_GalvoniaRowChangeEventHandler

        Public Overloads Sub AddPlantilla_GalvoniaRow(ByVal row As Plantilla_GalvoniaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Plantilla_GalvoniaDataTable = CType(MyBase.Clone,Plantilla_GalvoniaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Plantilla_GalvoniaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
        End Sub

        Public Function NewPlantilla_GalvoniaRow() As Plantilla_GalvoniaRow
            Return CType(Me.NewRow,Plantilla_GalvoniaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Plantilla_GalvoniaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Plantilla_GalvoniaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Plantilla_GalvoniaRowChanged(Me, New Plantilla_GalvoniaRowChangeEvent(CType(e.Row,Plantilla_GalvoniaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Plantilla_GalvoniaRowChanging(Me, New Plantilla_GalvoniaRowChangeEvent(CType(e.Row,Plantilla_GalvoniaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Plantilla_GalvoniaRowDeleted(Me, New Plantilla_GalvoniaRowChangeEvent(CType(e.Row,Plantilla_GalvoniaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Plantilla_GalvoniaRowDeleting(Me, New Plantilla_GalvoniaRowChangeEvent(CType(e.Row,Plantilla_GalvoniaRow), e.Action))
        End Sub

        Public Sub RemovePlantilla_GalvoniaRow(ByVal row As Plantilla_GalvoniaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Plantilla_GalvoniaRow
        Inherits Global.System.Data.DataRow

        Private tablePlantilla_Galvonia As Plantilla_GalvoniaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantilla_Galvonia = CType(Me.Table,Plantilla_GalvoniaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_Galvonia.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Plantilla_Galvonia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_Galvonia.CodigoColumn) = value
            End Set
        End Property
    End Class

    Public Class Plantilla_GalvoniaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Plantilla_GalvoniaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Plantilla_GalvoniaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Plantilla_GalvoniaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Plantilla_Galvonia_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Plantilla_Galvonia_LineasRow)

        Private columnCodPlantilla As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Plantilla_Galvonia_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodPlantillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPlantilla
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Plantilla_Galvonia_LineasRow
            Get
                Return CType(Me.Rows(index),Plantilla_Galvonia_LineasRow)
            End Get
        End Property

        Public Event Plantilla_Galvonia_LineasRowChanging As Plantilla_Galvonia_LineasRowChangeEventHandler

        Public Event Plantilla_Galvonia_LineasRowChanged As Plantilla_Galvonia_LineasRowChangeEventHandler

        Public Event Plantilla_Galvonia_LineasRowDeleting As Plantilla_Galvonia_LineasRowChangeEventHandler

        Public Event Plantilla_Galvonia_LineasRowDeleted As Plantilla_Galvonia_LineasRowChangeEventHandler

        Public Overloads Sub AddPlantilla_Galvonia_LineasRow(ByVal row As Plantilla_Galvonia_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Plantilla_Galvonia_LineasDataTable = CType(MyBase.Clone,Plantilla_Galvonia_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Plantilla_Galvonia_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodPlantilla = MyBase.Columns("CodPlantilla")
        End Sub

        Private Sub InitClass()
            Me.columnCodPlantilla = New Global.System.Data.DataColumn("CodPlantilla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPlantilla)
        End Sub

        Public Function NewPlantilla_Galvonia_LineasRow() As Plantilla_Galvonia_LineasRow
            Return CType(Me.NewRow,Plantilla_Galvonia_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Plantilla_Galvonia_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Plantilla_Galvonia_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Plantilla_Galvonia_LineasRowChanged(Me, New Plantilla_Galvonia_LineasRowChangeEvent(CType(e.Row,Plantilla_Galvonia_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Plantilla_Galvonia_LineasRowChanging(Me, New Plantilla_Galvonia_LineasRowChangeEvent(CType(e.Row,Plantilla_Galvonia_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Plantilla_Galvonia_LineasRowDeleted(Me, New Plantilla_Galvonia_LineasRowChangeEvent(CType(e.Row,Plantilla_Galvonia_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Plantilla_Galvonia_LineasRowDeleting(Me, New Plantilla_Galvonia_LineasRowChangeEvent(CType(e.Row,Plantilla_Galvonia_LineasRow), e.Action))
        End Sub

        Public Sub RemovePlantilla_Galvonia_LineasRow(ByVal row As Plantilla_Galvonia_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Plantilla_Galvonia_LineasRow
        Inherits Global.System.Data.DataRow

        Private tablePlantilla_Galvonia_Lineas As Plantilla_Galvonia_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantilla_Galvonia_Lineas = CType(Me.Table,Plantilla_Galvonia_LineasDataTable)
        End Sub
    End Class

    Public Class Plantilla_Galvonia_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Plantilla_Galvonia_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Plantilla_Galvonia_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Plantilla_Galvonia_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PlantillaGalvoniaArticulosVisualesDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlantillaGalvoniaArticulosVisualesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "PlantillaGalvoniaArticulosVisuales"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PlantillaGalvoniaArticulosVisualesRow
            Get
                Return CType(Me.Rows(index),PlantillaGalvoniaArticulosVisualesRow)
            End Get
        End Property

        Public Event PlantillaGalvoniaArticulosVisualesRowChanging As PlantillaGalvoniaArticulosVisualesRowChangeEventHandler

        Public Event PlantillaGalvoniaArticulosVisualesRowChanged As PlantillaGalvoniaArticulosVisualesRowChangeEventHandler

        Public Event PlantillaGalvoniaArticulosVisualesRowDeleting As PlantillaGalvoniaArticulosVisualesRowChangeEventHandler

        Public Event PlantillaGalvoniaArticulosVisualesRowDeleted As PlantillaGalvoniaArticulosVisualesRowChangeEventHandler

        Public Overloads Sub AddPlantillaGalvoniaArticulosVisualesRow(ByVal row As PlantillaGalvoniaArticulosVisualesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlantillaGalvoniaArticulosVisualesDataTable = CType(MyBase.Clone,PlantillaGalvoniaArticulosVisualesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlantillaGalvoniaArticulosVisualesDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewPlantillaGalvoniaArticulosVisualesRow() As PlantillaGalvoniaArticulosVisualesRow
            Return CType(Me.NewRow,PlantillaGalvoniaArticulosVisualesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlantillaGalvoniaArticulosVisualesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlantillaGalvoniaArticulosVisualesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlantillaGalvoniaArticulosVisualesRowChanged(Me, New PlantillaGalvoniaArticulosVisualesRowChangeEvent(CType(e.Row,PlantillaGalvoniaArticulosVisualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlantillaGalvoniaArticulosVisualesRowChanging(Me, New PlantillaGalvoniaArticulosVisualesRowChangeEvent(CType(e.Row,PlantillaGalvoniaArticulosVisualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlantillaGalvoniaArticulosVisualesRowDeleted(Me, New PlantillaGalvoniaArticulosVisualesRowChangeEvent(CType(e.Row,PlantillaGalvoniaArticulosVisualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlantillaGalvoniaArticulosVisualesRowDeleting(Me, New PlantillaGalvoniaArticulosVisualesRowChangeEvent(CType(e.Row,PlantillaGalvoniaArticulosVisualesRow), e.Action))
        End Sub

        Public Sub RemovePlantillaGalvoniaArticulosVisualesRow(ByVal row As PlantillaGalvoniaArticulosVisualesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PlantillaGalvoniaArticulosVisualesRow
        Inherits Global.System.Data.DataRow

        Private tablePlantillaGalvoniaArticulosVisuales As PlantillaGalvoniaArticulosVisualesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantillaGalvoniaArticulosVisuales = CType(Me.Table,PlantillaGalvoniaArticulosVisualesDataTable)
        End Sub
    End Class

    Public Class PlantillaGalvoniaArticulosVisualesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PlantillaGalvoniaArticulosVisualesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PlantillaGalvoniaArticulosVisualesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PlantillaGalvoniaArticulosVisualesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PlantillaGalvoniaDepartamentosVisualesDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlantillaGalvoniaDepartamentosVisualesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "PlantillaGalvoniaDepartamentosVisuales"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PlantillaGalvoniaDepartamentosVisualesRow
            Get
                Return CType(Me.Rows(index),PlantillaGalvoniaDepartamentosVisualesRow)
            End Get
        End Property

        Public Event PlantillaGalvoniaDepartamentosVisualesRowChanging As PlantillaGalvoniaDepartamentosVisualesRowChangeEventHandler

        Public Event PlantillaGalvoniaDepartamentosVisualesRowChanged As PlantillaGalvoniaDepartamentosVisualesRowChangeEventHandler

        Public Event PlantillaGalvoniaDepartamentosVisualesRowDeleting As PlantillaGalvoniaDepartamentosVisualesRowChangeEventHandler

        Public Event PlantillaGalvoniaDepartamentosVisualesRowDeleted As PlantillaGalvoniaDepartamentosVisualesRowChangeEventHandler

        Public Overloads Sub AddPlantillaGalvoniaDepartamentosVisualesRow(ByVal row As PlantillaGalvoniaDepartamentosVisualesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlantillaGalvoniaDepartamentosVisualesDataTable = CType(MyBase.Clone,PlantillaGalvoniaDepartamentosVisualesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlantillaGalvoniaDepartamentosVisualesDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewPlantillaGalvoniaDepartamentosVisualesRow() As PlantillaGalvoniaDepartamentosVisualesRow
            Return CType(Me.NewRow,PlantillaGalvoniaDepartamentosVisualesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlantillaGalvoniaDepartamentosVisualesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlantillaGalvoniaDepartamentosVisualesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlantillaGalvoniaDepartamentosVisualesRowChanged(Me, New PlantillaGalvoniaDepartamentosVisualesRowChangeEvent(CType(e.Row,PlantillaGalvoniaDepartamentosVisualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlantillaGalvoniaDepartamentosVisualesRowChanging(Me, New PlantillaGalvoniaDepartamentosVisualesRowChangeEvent(CType(e.Row,PlantillaGalvoniaDepartamentosVisualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlantillaGalvoniaDepartamentosVisualesRowDeleted(Me, New PlantillaGalvoniaDepartamentosVisualesRowChangeEvent(CType(e.Row,PlantillaGalvoniaDepartamentosVisualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlantillaGalvoniaDepartamentosVisualesRowDeleting(Me, New PlantillaGalvoniaDepartamentosVisualesRowChangeEvent(CType(e.Row,PlantillaGalvoniaDepartamentosVisualesRow), e.Action))
        End Sub

        Public Sub RemovePlantillaGalvoniaDepartamentosVisualesRow(ByVal row As PlantillaGalvoniaDepartamentosVisualesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PlantillaGalvoniaDepartamentosVisualesRow
        Inherits Global.System.Data.DataRow

        Private tablePlantillaGalvoniaDepartamentosVisuales As PlantillaGalvoniaDepartamentosVisualesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantillaGalvoniaDepartamentosVisuales = CType(Me.Table,PlantillaGalvoniaDepartamentosVisualesDataTable)
        End Sub
    End Class

    Public Class PlantillaGalvoniaDepartamentosVisualesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PlantillaGalvoniaDepartamentosVisualesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PlantillaGalvoniaDepartamentosVisualesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PlantillaGalvoniaDepartamentosVisualesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace DsConfigGalvoniaTableAdapters

    Partial Public Class Config_GalvoniaTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Config_Galvonia"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Puerto_Serie", "Puerto_Serie")
            tableMapping.ColumnMappings.Add("Num_Serie_Handy1", "Num_Serie_Handy1")
            tableMapping.ColumnMappings.Add("Num_Serie_Handy2", "Num_Serie_Handy2")
            tableMapping.ColumnMappings.Add("Num_Serie_Handy3", "Num_Serie_Handy3")
            tableMapping.ColumnMappings.Add("Num_Serie_Handy4", "Num_Serie_Handy4")
            tableMapping.ColumnMappings.Add("Num_Serie_Handy5", "Num_Serie_Handy5")
            tableMapping.ColumnMappings.Add("Num_Serie_Handy6", "Num_Serie_Handy6")
            tableMapping.ColumnMappings.Add("Num_Serie_Handy7", "Num_Serie_Handy7")
            tableMapping.ColumnMappings.Add("Num_Serie_Handy8", "Num_Serie_Handy8")
            tableMapping.ColumnMappings.Add("Num_Serie_Handy9", "Num_Serie_Handy9")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio1", "Grupo_Obligatorio1")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio2", "Grupo_Obligatorio2")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio3", "Grupo_Obligatorio3")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio4", "Grupo_Obligatorio4")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio5", "Grupo_Obligatorio5")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio6", "Grupo_Obligatorio6")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio7", "Grupo_Obligatorio7")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio8", "Grupo_Obligatorio8")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio9", "Grupo_Obligatorio9")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio1", "Camarero_Obligatorio1")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio2", "Camarero_Obligatorio2")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio3", "Camarero_Obligatorio3")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio4", "Camarero_Obligatorio4")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio5", "Camarero_Obligatorio5")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio6", "Camarero_Obligatorio6")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio7", "Camarero_Obligatorio7")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio8", "Camarero_Obligatorio8")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio9", "Camarero_Obligatorio9")
            tableMapping.ColumnMappings.Add("Printer_Station1", "Printer_Station1")
            tableMapping.ColumnMappings.Add("Printer_Station2", "Printer_Station2")
            tableMapping.ColumnMappings.Add("Printer_Station3", "Printer_Station3")
            tableMapping.ColumnMappings.Add("Printer_Station4", "Printer_Station4")
            tableMapping.ColumnMappings.Add("Printer_Station5", "Printer_Station5")
            tableMapping.ColumnMappings.Add("Activar_Modo_Demo", "Activar_Modo_Demo")
            tableMapping.ColumnMappings.Add("G1_Grupo_Activo", "G1_Grupo_Activo")
            tableMapping.ColumnMappings.Add("G1_Num_Plantilla", "G1_Num_Plantilla")
            tableMapping.ColumnMappings.Add("G1_Num_Perfil_DepArt", "G1_Num_Perfil_DepArt")
            tableMapping.ColumnMappings.Add("G1_Ticket_Barra", "G1_Ticket_Barra")
            tableMapping.ColumnMappings.Add("G1_Impresora_TicBarra", "G1_Impresora_TicBarra")
            tableMapping.ColumnMappings.Add("G1_Diseno_TicBarra", "G1_Diseno_TicBarra")
            tableMapping.ColumnMappings.Add("G1_Impresora_Comprobante_TicBarra", "G1_Impresora_Comprobante_TicBarra")
            tableMapping.ColumnMappings.Add("G1_Diseno_Comprobante_TicBarra", "G1_Diseno_Comprobante_TicBarra")
            tableMapping.ColumnMappings.Add("G1_Ticket_Mesa", "G1_Ticket_Mesa")
            tableMapping.ColumnMappings.Add("G1_Impresora_TicMesa", "G1_Impresora_TicMesa")
            tableMapping.ColumnMappings.Add("G1_Diseno_TicMesa", "G1_Diseno_TicMesa")
            tableMapping.ColumnMappings.Add("G1_Impresora_Comprobante_TicMesa", "G1_Impresora_Comprobante_TicMesa")
            tableMapping.ColumnMappings.Add("G1_Diseno_Comprobante_TicMesa", "G1_Diseno_Comprobante_TicMesa")
            tableMapping.ColumnMappings.Add("G1_Salon1", "G1_Salon1")
            tableMapping.ColumnMappings.Add("G1_Salon2", "G1_Salon2")
            tableMapping.ColumnMappings.Add("G1_Salon3", "G1_Salon3")
            tableMapping.ColumnMappings.Add("G1_Salon4", "G1_Salon4")
            tableMapping.ColumnMappings.Add("G1_Salon5", "G1_Salon5")
            tableMapping.ColumnMappings.Add("G1_Peticion_Comensales", "G1_Peticion_Comensales")
            tableMapping.ColumnMappings.Add("G1_Aplicar_Hora_Feliz", "G1_Aplicar_Hora_Feliz")
            tableMapping.ColumnMappings.Add("G1_Edicion_Aut_Menu", "G1_Edicion_Aut_Menu")
            tableMapping.ColumnMappings.Add("G1_Edicion_Aut_FastFood", "G1_Edicion_Aut_FastFood")
            tableMapping.ColumnMappings.Add("G1_Peticion_Cambio", "G1_Peticion_Cambio")
            tableMapping.ColumnMappings.Add("G2_Grupo_Activo", "G2_Grupo_Activo")
            tableMapping.ColumnMappings.Add("G2_Num_Plantilla", "G2_Num_Plantilla")
            tableMapping.ColumnMappings.Add("G2_Num_Perfil_DepArt", "G2_Num_Perfil_DepArt")
            tableMapping.ColumnMappings.Add("G2_Ticket_Barra", "G2_Ticket_Barra")
            tableMapping.ColumnMappings.Add("G2_Impresora_TicBarra", "G2_Impresora_TicBarra")
            tableMapping.ColumnMappings.Add("G2_Diseno_TicBarra", "G2_Diseno_TicBarra")
            tableMapping.ColumnMappings.Add("G2_Impresora_Comprobante_TicBarra", "G2_Impresora_Comprobante_TicBarra")
            tableMapping.ColumnMappings.Add("G2_Diseno_Comprobante_TicBarra", "G2_Diseno_Comprobante_TicBarra")
            tableMapping.ColumnMappings.Add("G2_Ticket_Mesa", "G2_Ticket_Mesa")
            tableMapping.ColumnMappings.Add("G2_Impresora_TicMesa", "G2_Impresora_TicMesa")
            tableMapping.ColumnMappings.Add("G2_Diseno_TicMesa", "G2_Diseno_TicMesa")
            tableMapping.ColumnMappings.Add("G2_Impresora_Comprobante_TicMesa", "G2_Impresora_Comprobante_TicMesa")
            tableMapping.ColumnMappings.Add("G2_Diseno_Comprobante_TicMesa", "G2_Diseno_Comprobante_TicMesa")
            tableMapping.ColumnMappings.Add("G2_Salon1", "G2_Salon1")
            tableMapping.ColumnMappings.Add("G2_Salon2", "G2_Salon2")
            tableMapping.ColumnMappings.Add("G2_Salon3", "G2_Salon3")
            tableMapping.ColumnMappings.Add("G2_Salon4", "G2_Salon4")
            tableMapping.ColumnMappings.Add("G2_Salon5", "G2_Salon5")
            tableMapping.ColumnMappings.Add("G2_Peticion_Comensales", "G2_Peticion_Comensales")
            tableMapping.ColumnMappings.Add("G2_Aplicar_Hora_Feliz", "G2_Aplicar_Hora_Feliz")
            tableMapping.ColumnMappings.Add("G2_Edicion_Aut_Menu", "G2_Edicion_Aut_Menu")
            tableMapping.ColumnMappings.Add("G2_Edicion_Aut_FastFood", "G2_Edicion_Aut_FastFood")
            tableMapping.ColumnMappings.Add("G2_Peticion_Cambio", "G2_Peticion_Cambio")
            tableMapping.ColumnMappings.Add("G3_Grupo_Activo", "G3_Grupo_Activo")
            tableMapping.ColumnMappings.Add("G3_Num_Plantilla", "G3_Num_Plantilla")
            tableMapping.ColumnMappings.Add("G3_Num_Perfil_DepArt", "G3_Num_Perfil_DepArt")
            tableMapping.ColumnMappings.Add("G3_Ticket_Barra", "G3_Ticket_Barra")
            tableMapping.ColumnMappings.Add("G3_Impresora_TicBarra", "G3_Impresora_TicBarra")
            tableMapping.ColumnMappings.Add("G3_Diseno_TicBarra", "G3_Diseno_TicBarra")
            tableMapping.ColumnMappings.Add("G3_Impresora_Comprobante_TicBarra", "G3_Impresora_Comprobante_TicBarra")
            tableMapping.ColumnMappings.Add("G3_Diseno_Comprobante_TicBarra", "G3_Diseno_Comprobante_TicBarra")
            tableMapping.ColumnMappings.Add("G3_Ticket_Mesa", "G3_Ticket_Mesa")
            tableMapping.ColumnMappings.Add("G3_Impresora_TicMesa", "G3_Impresora_TicMesa")
            tableMapping.ColumnMappings.Add("G3_Diseno_TicMesa", "G3_Diseno_TicMesa")
            tableMapping.ColumnMappings.Add("G3_Impresora_Comprobante_TicMesa", "G3_Impresora_Comprobante_TicMesa")
            tableMapping.ColumnMappings.Add("G3_Diseno_Comprobante_TicMesa", "G3_Diseno_Comprobante_TicMesa")
            tableMapping.ColumnMappings.Add("G3_Salon1", "G3_Salon1")
            tableMapping.ColumnMappings.Add("G3_Salon2", "G3_Salon2")
            tableMapping.ColumnMappings.Add("G3_Salon3", "G3_Salon3")
            tableMapping.ColumnMappings.Add("G3_Salon4", "G3_Salon4")
            tableMapping.ColumnMappings.Add("G3_Salon5", "G3_Salon5")
            tableMapping.ColumnMappings.Add("G3_Peticion_Comensales", "G3_Peticion_Comensales")
            tableMapping.ColumnMappings.Add("G3_Aplicar_Hora_Feliz", "G3_Aplicar_Hora_Feliz")
            tableMapping.ColumnMappings.Add("G3_Edicion_Aut_Menu", "G3_Edicion_Aut_Menu")
            tableMapping.ColumnMappings.Add("G3_Edicion_Aut_FastFood", "G3_Edicion_Aut_FastFood")
            tableMapping.ColumnMappings.Add("G3_Peticion_Cambio", "G3_Peticion_Cambio")
            tableMapping.ColumnMappings.Add("ForzadoSol", "ForzadoSol")
            tableMapping.ColumnMappings.Add("G1_Descripcion", "G1_Descripcion")
            tableMapping.ColumnMappings.Add("G2_Descripcion", "G2_Descripcion")
            tableMapping.ColumnMappings.Add("G3_Descripcion", "G3_Descripcion")
            tableMapping.ColumnMappings.Add("G1_Modo_Nombres_Largos", "G1_Modo_Nombres_Largos")
            tableMapping.ColumnMappings.Add("G2_Modo_Nombres_Largos", "G2_Modo_Nombres_Largos")
            tableMapping.ColumnMappings.Add("G3_Modo_Nombres_Largos", "G3_Modo_Nombres_Largos")
            tableMapping.ColumnMappings.Add("G1_Visualizar_Nivel_Comandas", "G1_Visualizar_Nivel_Comandas")
            tableMapping.ColumnMappings.Add("G2_Visualizar_Nivel_Comandas", "G2_Visualizar_Nivel_Comandas")
            tableMapping.ColumnMappings.Add("G3_Visualizar_Nivel_Comandas", "G3_Visualizar_Nivel_Comandas")
            tableMapping.ColumnMappings.Add("G1_Pago_Directo", "G1_Pago_Directo")
            tableMapping.ColumnMappings.Add("G2_Pago_Directo", "G2_Pago_Directo")
            tableMapping.ColumnMappings.Add("G3_Pago_Directo", "G3_Pago_Directo")
            tableMapping.ColumnMappings.Add("G1_No_Permitir_Cambio_Empleado_Por_Operacion", "G1_No_Permitir_Cambio_Empleado_Por_Operacion")
            tableMapping.ColumnMappings.Add("G2_No_Permitir_Cambio_Empleado_Por_Operacion", "G2_No_Permitir_Cambio_Empleado_Por_Operacion")
            tableMapping.ColumnMappings.Add("G3_No_Permitir_Cambio_Empleado_Por_Operacion", "G3_No_Permitir_Cambio_Empleado_Por_Operacion")
            tableMapping.ColumnMappings.Add("TipoConexion", "TipoConexion")
            tableMapping.ColumnMappings.Add("G1_Obligatorio_EntrarComensales", "G1_Obligatorio_EntrarComensales")
            tableMapping.ColumnMappings.Add("G2_Obligatorio_EntrarComensales", "G2_Obligatorio_EntrarComensales")
            tableMapping.ColumnMappings.Add("G3_Obligatorio_EntrarComensales", "G3_Obligatorio_EntrarComensales")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Config_Galvonia] WHERE (([Terminal] = @Original_Terminal) AND ([Descripcion] = @Original_Descripcion) AND ([Puerto_Serie] = @Original_Puerto_Serie) AND ([Num_Serie_Handy1] = @Original_Num_Serie_Handy1) AND ([Num_Serie_Handy2] = @Original_Num_Serie_Handy2) AND ([Num_Serie_Handy3] = @Original_Num_Serie_Handy3) AND ([Num_Serie_Handy4] = @Original_Num_Serie_Handy4) AND ([Num_Serie_Handy5] = @Original_Num_Serie_Handy5) AND ([Num_Serie_Handy6] = @Original_Num_Serie_Handy6) AND ([Num_Serie_Handy7] = @Original_Num_Serie_Handy7) AND ([Num_Serie_Handy8] = @Original_Num_Serie_Handy8) AND ([Num_Serie_Handy9] = @Original_Num_Serie_Handy9) AND ([Grupo_Obligatorio1] = @Original_Grupo_Obligatorio1) AND ([Grupo_Obligatorio2] = @Original_Grupo_Obligatorio2) AND ([Grupo_Obligatorio3] = @Original_Grupo_Obligatorio3) AND ([Grupo_Obligatorio4] = @Original_Grupo_Obligatorio4) AND ([Grupo_Obligatorio5] = @Original_Grupo_Obligatorio5) AND ([Grupo_Obligatorio6] = @Original_Grupo_Obligatorio6) AND ([Grupo_Obligatorio7] = @Original_Grupo_Obligatorio7) AND ([Grupo_Obligatorio8] = @Original_Grupo_Obligatorio8) AND ([Grupo_Obligatorio9] = @Original_Grupo_Obligatorio9) AND ([Camarero_Obligatorio1] = @Original_Camarero_Obligatorio1) AND ([Camarero_Obligatorio2] = @Original_Camarero_Obligatorio2) AND ([Camarero_Obligatorio3] = @Original_Camarero_Obligatorio3) AND ([Camarero_Obligatorio4] = @Original_Camarero_Obligatorio4) AND ([Camarero_Obligatorio5] = @Original_Camarero_Obligatorio5) AND ([Camarero_Obligatorio6] = @Original_Camarero_Obligatorio6) AND ([Camarero_Obligatorio7] = @Original_Camarero_Obligatorio7) AND ([Camarero_Obligatorio8] = @Original_Camarero_Obligatorio8) AND ([Camarero_Obligatorio9] = @Original_Camarero_Obligatorio9) AND ([Printer_Station1] = @Original_Printer_Station1) AND ([Printer_Station2] = @Original_Printer_Station2) AND ([Printer_Station3] = @Original_Printer_Station3) AND ([Printer_Station4] = @Original_Printer_Station4) AND ([Printer_Station5] = @Original_Printer_Station5) AND ([Activar_Modo_Demo] = @Original_Activar_Modo_Demo) AND ([G1_Grupo_Activo] = @Original_G1_Grupo_Activo) AND ([G1_Descripcion] = @Original_G1_Descripcion) AND ([G1_Num_Plantilla] = @Original_G1_Num_Plantilla) AND ([G1_Num_Perfil_DepArt] = @Original_G1_Num_Perfil_DepArt) AND ([G1_Ticket_Barra] = @Original_G1_Ticket_Barra) AND ([G1_Impresora_TicBarra] = @Original_G1_Impresora_TicBarra) AND ([G1_Diseno_TicBarra] = @Original_G1_Diseno_TicBarra) AND ([G1_Impresora_Comprobante_TicBarra] = @Original_G1_Impresora_Comprobante_TicBarra) AND ([G1_Diseno_Comprobante_TicBarra] = @Original_G1_Diseno_Comprobante_TicBarra) AND ([G1_Ticket_Mesa] = @Original_G1_Ticket_Mesa) AND ([G1_Impresora_TicMesa] = @Original_G1_Impresora_TicMesa) AND ([G1_Diseno_TicMesa] = @Original_G1_Diseno_TicMesa) AND ([G1_Impresora_Comprobante_TicMesa] = @Original_G1_Impresora_Comprobante_TicMesa) AND ([G1_Diseno_Comprobante_TicMesa] = @Original_G1_Diseno_Comprobante_TicMesa) AND ([G1_Salon1] = @Original_G1_Salon1) AND ([G1_Salon2] = @Original_G1_Salon2) AND ([G1_Salon3] = @Original_G1_Salon3) AND ([G1_Salon4] = @Original_G1_Salon4) AND ([G1_Salon5] = @Original_G1_Salon5) AND ([G1_Peticion_Comensales] = @Original_G1_Peticion_Comensales) AND ([G1_Aplicar_Hora_Feliz] = @Original_G1_Aplicar_Hora_Feliz) AND ([G1_Edicion_Aut_Menu] = @Original_G1_Edicion_Aut_Menu) AND ([G1_Edicion_Aut_FastFood] = @Original_G1_Edicion_Aut_FastFood) AND ([G1_Peticion_Cambio] = @Original_G1_Peticion_Cambio) AND ([G2_Grupo_Activo] = @Original_G2_Grupo_Activo) AND ([G2_Descripcion] = @Original_G2_Descripcion) AND ([G2_Num_Plantilla] = @Original_G2_Num_Plantilla) AND ([G2_Num_Perfil_DepArt] = @Original_G2_Num_Perfil_DepArt) AND ([G2_Ticket_Barra] = @Original_G2_Ticket_Barra) AND ([G2_Impresora_TicBarra] = @Original_G2_Impresora_TicBarra) AND ([G2_Diseno_TicBarra] = @Original_G2_Diseno_TicBarra) AND ([G2_Impresora_Comprobante_TicBarra] = @Original_G2_Impresora_Comprobante_TicBarra) AND ([G2_Diseno_Comprobante_TicBarra] = @Original_G2_Diseno_Comprobante_TicBarra) AND ([G2_Ticket_Mesa] = @Original_G2_Ticket_Mesa) AND ([G2_Impresora_TicMesa] = @Original_G2_Impresora_TicMesa) AND ([G2_Diseno_TicMesa] = @Original_G2_Diseno_TicMesa) AND ([G2_Impresora_Comprobante_TicMesa] = @Original_G2_Impresora_Comprobante_TicMesa) AND ([G2_Diseno_Comprobante_TicMesa] = @Original_G2_Diseno_Comprobante_TicMesa) AND ([G2_Salon1] = @Original_G2_Salon1) AND ([G2_Salon2] = @Original_G2_Salon2) AND ([G2_Salon3] = @Original_G2_Salon3) AND ([G2_Salon4] = @Original_G2_Salon4) AND ([G2_Salon5] = @Original_G2_Salon5) AND ([G2_Peticion_Comensales] = @Original_G2_Peticion_Comensales) AND ([G2_Aplicar_Hora_Feliz] = @Original_G2_Aplicar_Hora_Feliz) AND ([G2_Edicion_Aut_Menu] = @Original_G2_Edicion_Aut_Menu) AND ([G2_Edicion_Aut_FastFood] = @Original_G2_Edicion_Aut_FastFood) AND ([G2_Peticion_Cambio] = @Original_G2_Peticion_Cambio) AND ([G3_Grupo_Activo] = @Original_G3_Grupo_Activo) AND ([G3_Descripcion] = @Original_G3_Descripcion) AND ([G3_Num_Plantilla] = @Original_G3_Num_Plantilla) AND ([G3_Num_Perfil_DepArt] = @Original_G3_Num_Perfil_DepArt) AND ([G3_Ticket_Barra] = @Original_G3_Ticket_Barra) AND ([G3_Impresora_TicBarra] = @Original_G3_Impresora_TicBarra) AND ([G3_Diseno_TicBarra] = @Original_G3_Diseno_TicBarra) AND ([G3_Impresora_Comprobante_TicBarra] = @Original_G3_Impresora_Comprobante_TicBarra) AND ([G3_Diseno_Comprobante_TicBarra] = @Original_G3_Diseno_Comprobante_TicBarra) AND ([G3_Ticket_Mesa] = @Original_G3_Ticket_Mesa) AND ([G3_Impresora_TicMesa] = @Original_G3_Impresora_TicMesa) AND ([G3_Diseno_TicMesa] = @Original_G3_Diseno_TicMesa) AND ([G3_Impresora_Comprobante_TicMesa] = @Original_G3_Impresora_Comprobante_TicMesa) AND ([G3_Diseno_Comprobante_TicMesa] = @Original_G3_Diseno_Comprobante_TicMesa) AND ([G3_Salon1] = @Original_G3_Salon1) AND ([G3_Salon2] = @Original_G3_Salon2) AND ([G3_Salon3] = @Original_G3_Salon3) AND ([G3_Salon4] = @Original_G3_Salon4) AND ([G3_Salon5] = @Original_G3_Salon5) AND ([G3_Peticion_Comensales] = @Original_G3_Peticion_Comensales) AND ([G3_Aplicar_Hora_Feliz] = @Original_G3_Aplicar_Hora_Feliz) AND ([G3_Edicion_Aut_Menu] = @Original_G3_Edicion_Aut_Menu) AND ([G3_Edicion_Aut_FastFood] = @Original_G3_Edicion_Aut_FastFood) AND ([G3_Peticion_Cambio] = @Original_G3_Peticion_Cambio) AND ([ForzadoSol] = @Original_ForzadoSol) AND ([G1_Modo_Nombres_Largos] = @Original_G1_Modo_Nombres_Largos) AND ([G2_Modo_Nombres_Largos] = @Original_G2_Modo_Nombres_Largos) AND ([G3_Modo_Nombres_Largos] = @Original_G3_Modo_Nombres_Largos) AND ([G1_Visualizar_Nivel_Comandas] = @Original_G1_Visualizar_Nivel_Comandas) AND ([G2_Visualizar_Nivel_Comandas] = @Original_G2_Visualizar_Nivel_Comandas) AND ([G3_Visualizar_Nivel_Comandas] = @Original_G3_Visualizar_Nivel_Comandas) AND ([G1_Pago_Directo] = @Original_G1_Pago_Directo) AND ([G2_Pago_Directo] = @Original_G2_Pago_Directo) AND ([G3_Pago_Directo] = @Original_G3_Pago_Directo) AND ([G1_No_Permitir_Cambio_Empleado_Por_Operacion] = @Original_G1_No_Permitir_Cambio_Empleado_Por_Operacion) AND ([G2_No_Permitir_Cambio_Empleado_Por_Operacion] = @Original_G2_No_Permitir_Cambio_Empleado_Por_Operacion) AND ([G3_No_Permitir_Cambio_Empleado_Por_Operacion] = @Original_G3_No_Permitir_Cambio_Empleado_Por_Operacion) AND ([TipoConexion] = @Original_TipoConexion) AND ([G1_Obligatorio_EntrarComensales] = @Original_G1_Obligatorio_EntrarComensales) AND ([G2_Obligatorio_EntrarComensales] = @Original_G2_Obligatorio_EntrarComensales) AND ([G3_Obligatorio_EntrarComensales] = @Original_G3_Obligatorio_EntrarComensales))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Serie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puerto_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Printer_Station1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Printer_Station2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Printer_Station3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Printer_Station4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Printer_Station5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Grupo_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Num_Plantilla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Grupo_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Num_Plantilla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Ticket_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Ticket_Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Peticion_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Grupo_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Num_Plantilla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Ticket_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Ticket_Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Peticion_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ForzadoSol", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ForzadoSol", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoConexion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Config_Galvonia] ([Terminal], [Descripcion], [Puerto_Serie], [Num_Serie_Handy1], [Num_Serie_Handy2], [Num_Serie_Handy3], [Num_Serie_Handy4], [Num_Serie_Handy5], [Num_Serie_Handy6], [Num_Serie_Handy7], [Num_Serie_Handy8], [Num_Serie_Handy9], [Grupo_Obligatorio1], [Grupo_Obligatorio2], [Grupo_Obligatorio3], [Grupo_Obligatorio4], [Grupo_Obligatorio5], [Grupo_Obligatorio6], [Grupo_Obligatorio7], [Grupo_Obligatorio8], [Grupo_Obligatorio9], [Camarero_Obligatorio1], [Camarero_Obligatorio2], [Camarero_Obligatorio3], [Camarero_Obligatorio4], [Camarero_Obligatorio5], [Camarero_Obligatorio6], [Camarero_Obligatorio7], [Camarero_Obligatorio8], [Camarero_Obligatorio9], [Printer_Station1], [Printer_Station2], [Printer_Station3], [Printer_Station4], [Printer_Station5], [Activar_Modo_Demo], [G1_Grupo_Activo], [G1_Descripcion], [G1_Num_Plantilla], [G1_Num_Perfil_DepArt], [G1_Ticket_Barra], [G1_Impresora_TicBarra], [G1_Diseno_TicBarra], [G1_Impresora_Comprobante_TicBarra], [G1_Diseno_Comprobante_TicBarra], [G1_Ticket_Mesa], [G1_Impresora_TicMesa], [G1_Diseno_TicMesa], [G1_Impresora_Comprobante_TicMesa], [G1_Diseno_Comprobante_TicMesa], [G1_Salon1], [G1_Salon2], [G1_Salon3], [G1_Salon4], [G1_Salon5], [G1_Peticion_Comensales], [G1_Aplicar_Hora_Feliz], [G1_Edicion_Aut_Menu], [G1_Edicion_Aut_FastFood], [G1_Peticion_Cambio], [G2_Grupo_Activo], [G2_Descripcion], [G2_Num_Plantilla], [G2_Num_Perfil_DepArt], [G2_Ticket_Barra], [G2_Impresora_TicBarra], [G2_Diseno_TicBarra], [G2_Impresora_Comprobante_TicBarra], [G2_Diseno_Comprobante_TicBarra], [G2_Ticket_Mesa], [G2_Impresora_TicMesa], [G2_Diseno_TicMesa], [G2_Impresora_Comprobante_TicMesa], [G2_Diseno_Comprobante_TicMesa], [G2_Salon1], [G2_Salon2], [G2_Salon3], [G2_Salon4], [G2_Salon5], [G2_Peticion_Comensales], [G2_Aplicar_Hora_Feliz], [G2_Edicion_Aut_Menu], [G2_Edicion_Aut_FastFood], [G2_Peticion_Cambio], [G3_Grupo_Activo], [G3_Descripcion], [G3_Num_Plantilla], [G3_Num_Perfil_DepArt], [G3_Ticket_Barra], [G3_Impresora_TicBarra], [G3_Diseno_TicBarra], [G3_Impresora_Comprobante_TicBarra], [G3_Diseno_Comprobante_TicBarra], [G3_Ticket_Mesa], [G3_Impresora_TicMesa], [G3_Diseno_TicMesa], [G3_Impresora_Comprobante_TicMesa], [G3_Diseno_Comprobante_TicMesa], [G3_Salon1], [G3_Salon2], [G3_Salon3], [G3_Salon4], [G3_Salon5], [G3_Peticion_Comensales], [G3_Aplicar_Hora_Feliz], [G3_Edicion_Aut_Menu], [G3_Edicion_Aut_FastFood], [G3_Peticion_Cambio], [ForzadoSol], [G1_Modo_Nombres_Largos], [G2_Modo_Nombres_Largos], [G3_Modo_Nombres_Largos], [G1_Visualizar_Nivel_Comandas], [G2_Visualizar_Nivel_Comandas], [G3_Visualizar_Nivel_Comandas], [G1_Pago_Directo], [G2_Pago_Directo], [G3_Pago_Directo], [G1_No_Permitir_Cambio_Empleado_Por_Operacion], [G2_No_Permitir_Cambio_Empleado_Por_Operacion], [G3_No_Permitir_Cambio_Empleado_Por_Operacion], [TipoConexion], [G1_Obligatorio_EntrarComensales], [G2_Obligatorio_EntrarComensales], [G3_Obligatorio_EntrarComensales]) VALUES (@Terminal, @Descripcion, @Puerto_Serie, @Num_Serie_Handy1, @Num_Serie_Handy2, @Num_Serie_Handy3, @Num_Serie_Handy4, @Num_Serie_Handy5, @Num_Serie_Handy6, @Num_Serie_Handy7, @Num_Serie_Handy8, @Num_Serie_Handy9, @Grupo_Obligatorio1, @Grupo_Obligatorio2, @Grupo_Obligatorio3, @Grupo_Obligatorio4, @Grupo_Obligatorio5, @Grupo_Obligatorio6, @Grupo_Obligatorio7, @Grupo_Obligatorio8, @Grupo_Obligatorio9, @Camarero_Obligatorio1, @Camarero_Obligatorio2, @Camarero_Obligatorio3, @Camarero_Obligatorio4, @Camarero_Obligatorio5, @Camarero_Obligatorio6, @Camarero_Obligatorio7, @Camarero_Obligatorio8, @Camarero_Obligatorio9, @Printer_Station1, @Printer_Station2, @Printer_Station3, @Printer_Station4, @Printer_Station5, @Activar_Modo_Demo, @G1_Grupo_Activo, @G1_Descripcion, @G1_Num_Plantilla, @G1_Num_Perfil_DepArt, @G1_Ticket_Barra, @G1_Impresora_TicBarra, @G1_Diseno_TicBarra, @G1_Impresora_Comprobante_TicBarra, @G1_Diseno_Comprobante_TicBarra, @G1_Ticket_Mesa, @G1_Impresora_TicMesa, @G1_Diseno_TicMesa, @G1_Impresora_Comprobante_TicMesa, @G1_Diseno_Comprobante_TicMesa, @G1_Salon1, @G1_Salon2, @G1_Salon3, @G1_Salon4, @G1_Salon5, @G1_Peticion_Comensales, @G1_Aplicar_Hora_Feliz, @G1_Edicion_Aut_Menu, @G1_Edicion_Aut_FastFood, @G1_Peticion_Cambio, @G2_Grupo_Activo, @G2_Descripcion, @G2_Num_Plantilla, @G2_Num_Perfil_DepArt, @G2_Ticket_Barra, @G2_Impresora_TicBarra, @G2_Diseno_TicBarra, @G2_Impresora_Comprobante_TicBarra, @G2_Diseno_Comprobante_TicBarra, @G2_Ticket_Mesa, @G2_Impresora_TicMesa, @G2_Diseno_TicMesa, @G2_Impresora_Comprobante_TicMesa, @G2_Diseno_Comprobante_TicMesa, @G2_Salon1, @G2_Salon2, @G2_Salon3, @G2_Salon4, @G2_Salon5, @G2_Peticion_Comensales, @G2_Aplicar_Hora_Feliz, @G2_Edicion_Aut_Menu, @G2_Edicion_Aut_FastFood, @G2_Peticion_Cambio, @G3_Grupo_Activo, @G3_Descripcion, @G3_Num_Plantilla, @G3_Num_Perfil_DepArt, @G3_Ticket_Barra, @G3_Impresora_TicBarra, @G3_Diseno_TicBarra, @G3_Impresora_Comprobante_TicBarra, @G3_Diseno_Comprobante_TicBarra, @G3_Ticket_Mesa, @G3_Impresora_TicMesa, @G3_Diseno_TicMesa, @G3_Impresora_Comprobante_TicMesa, @G3_Diseno_Comprobante_TicMesa, @G3_Salon1, @G3_Salon2, @G3_Salon3, @G3_Salon4, @G3_Salon5, @G3_Peticion_Comensales, @G3_Aplicar_Hora_Feliz, @G3_Edicion_Aut_Menu, @G3_Edicion_Aut_FastFood, @G3_Peticion_Cambio, @ForzadoSol, @G1_Modo_Nombres_Largos, @G2_Modo_Nombres_Largos, @G3_Modo_Nombres_Largos, @G1_Visualizar_Nivel_Comandas, @G2_Visualizar_Nivel_Comandas, @G3_Visualizar_Nivel_Comandas, @G1_Pago_Directo, @G2_Pago_Directo, @G3_Pago_Directo, @G1_No_Permitir_Cambio_Empleado_Por_Operacion, @G2_No_Permitir_Cambio_Empleado_Por_Operacion, @G3_No_Permitir_Cambio_Empleado_Por_Operacion, @TipoConexion, @G1_Obligatorio_EntrarComensales, @G2_Obligatorio_EntrarComensales, @G3_Obligatorio_EntrarComensales)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Serie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puerto_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer_Station1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer_Station2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer_Station3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer_Station4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer_Station5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Grupo_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Num_Plantilla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Grupo_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Num_Plantilla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Ticket_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Ticket_Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Peticion_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Grupo_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Num_Plantilla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Ticket_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Ticket_Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Peticion_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ForzadoSol", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ForzadoSol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoConexion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Config_Galvonia] SET [Terminal] = @Terminal, [Descripcion] = @Descripcion, [Puerto_Serie] = @Puerto_Serie, [Num_Serie_Handy1] = @Num_Serie_Handy1, [Num_Serie_Handy2] = @Num_Serie_Handy2, [Num_Serie_Handy3] = @Num_Serie_Handy3, [Num_Serie_Handy4] = @Num_Serie_Handy4, [Num_Serie_Handy5] = @Num_Serie_Handy5, [Num_Serie_Handy6] = @Num_Serie_Handy6, [Num_Serie_Handy7] = @Num_Serie_Handy7, [Num_Serie_Handy8] = @Num_Serie_Handy8, [Num_Serie_Handy9] = @Num_Serie_Handy9, [Grupo_Obligatorio1] = @Grupo_Obligatorio1, [Grupo_Obligatorio2] = @Grupo_Obligatorio2, [Grupo_Obligatorio3] = @Grupo_Obligatorio3, [Grupo_Obligatorio4] = @Grupo_Obligatorio4, [Grupo_Obligatorio5] = @Grupo_Obligatorio5, [Grupo_Obligatorio6] = @Grupo_Obligatorio6, [Grupo_Obligatorio7] = @Grupo_Obligatorio7, [Grupo_Obligatorio8] = @Grupo_Obligatorio8, [Grupo_Obligatorio9] = @Grupo_Obligatorio9, [Camarero_Obligatorio1] = @Camarero_Obligatorio1, [Camarero_Obligatorio2] = @Camarero_Obligatorio2, [Camarero_Obligatorio3] = @Camarero_Obligatorio3, [Camarero_Obligatorio4] = @Camarero_Obligatorio4, [Camarero_Obligatorio5] = @Camarero_Obligatorio5, [Camarero_Obligatorio6] = @Camarero_Obligatorio6, [Camarero_Obligatorio7] = @Camarero_Obligatorio7, [Camarero_Obligatorio8] = @Camarero_Obligatorio8, [Camarero_Obligatorio9] = @Camarero_Obligatorio9, [Printer_Station1] = @Printer_Station1, [Printer_Station2] = @Printer_Station2, [Printer_Station3] = @Printer_Station3, [Printer_Station4] = @Printer_Station4, [Printer_Station5] = @Printer_Station5, [Activar_Modo_Demo] = @Activar_Modo_Demo, [G1_Grupo_Activo] = @G1_Grupo_Activo, [G1_Descripcion] = @G1_Descripcion, [G1_Num_Plantilla] = @G1_Num_Plantilla, [G1_Num_Perfil_DepArt] = @G1_Num_Perfil_DepArt, [G1_Ticket_Barra] = @G1_Ticket_Barra, [G1_Impresora_TicBarra] = @G1_Impresora_TicBarra, [G1_Diseno_TicBarra] = @G1_Diseno_TicBarra, [G1_Impresora_Comprobante_TicBarra] = @G1_Impresora_Comprobante_TicBarra, [G1_Diseno_Comprobante_TicBarra] = @G1_Diseno_Comprobante_TicBarra, [G1_Ticket_Mesa] = @G1_Ticket_Mesa, [G1_Impresora_TicMesa] = @G1_Impresora_TicMesa, [G1_Diseno_TicMesa] = @G1_Diseno_TicMesa, [G1_Impresora_Comprobante_TicMesa] = @G1_Impresora_Comprobante_TicMesa, [G1_Diseno_Comprobante_TicMesa] = @G1_Diseno_Comprobante_TicMesa, [G1_Salon1] = @G1_Salon1, [G1_Salon2] = @G1_Salon2, [G1_Salon3] = @G1_Salon3, [G1_Salon4] = @G1_Salon4, [G1_Salon5] = @G1_Salon5, [G1_Peticion_Comensales] = @G1_Peticion_Comensales, [G1_Aplicar_Hora_Feliz] = @G1_Aplicar_Hora_Feliz, [G1_Edicion_Aut_Menu] = @G1_Edicion_Aut_Menu, [G1_Edicion_Aut_FastFood] = @G1_Edicion_Aut_FastFood, [G1_Peticion_Cambio] = @G1_Peticion_Cambio, [G2_Grupo_Activo] = @G2_Grupo_Activo, [G2_Descripcion] = @G2_Descripcion, [G2_Num_Plantilla] = @G2_Num_Plantilla, [G2_Num_Perfil_DepArt] = @G2_Num_Perfil_DepArt, [G2_Ticket_Barra] = @G2_Ticket_Barra, [G2_Impresora_TicBarra] = @G2_Impresora_TicBarra, [G2_Diseno_TicBarra] = @G2_Diseno_TicBarra, [G2_Impresora_Comprobante_TicBarra] = @G2_Impresora_Comprobante_TicBarra, [G2_Diseno_Comprobante_TicBarra] = @G2_Diseno_Comprobante_TicBarra, [G2_Ticket_Mesa] = @G2_Ticket_Mesa, [G2_Impresora_TicMesa] = @G2_Impresora_TicMesa, [G2_Diseno_TicMesa] = @G2_Diseno_TicMesa, [G2_Impresora_Comprobante_TicMesa] = @G2_Impresora_Comprobante_TicMesa, [G2_Diseno_Comprobante_TicMesa] = @G2_Diseno_Comprobante_TicMesa, [G2_Salon1] = @G2_Salon1, [G2_Salon2] = @G2_Salon2, [G2_Salon3] = @G2_Salon3, [G2_Salon4] = @G2_Salon4, [G2_Salon5] = @G2_Salon5, [G2_Peticion_Comensales] = @G2_Peticion_Comensales, [G2_Aplicar_Hora_Feliz] = @G2_Aplicar_Hora_Feliz, [G2_Edicion_Aut_Menu] = @G2_Edicion_Aut_Menu, [G2_Edicion_Aut_FastFood] = @G2_Edicion_Aut_FastFood, [G2_Peticion_Cambio] = @G2_Peticion_Cambio, [G3_Grupo_Activo] = @G3_Grupo_Activo, [G3_Descripcion] = @G3_Descripcion, [G3_Num_Plantilla] = @G3_Num_Plantilla, [G3_Num_Perfil_DepArt] = @G3_Num_Perfil_DepArt, [G3_Ticket_Barra] = @G3_Ticket_Barra, [G3_Impresora_TicBarra] = @G3_Impresora_TicBarra, [G3_Diseno_TicBarra] = @G3_Diseno_TicBarra, [G3_Impresora_Comprobante_TicBarra] = @G3_Impresora_Comprobante_TicBarra, [G3_Diseno_Comprobante_TicBarra] = @G3_Diseno_Comprobante_TicBarra, [G3_Ticket_Mesa] = @G3_Ticket_Mesa, [G3_Impresora_TicMesa] = @G3_Impresora_TicMesa, [G3_Diseno_TicMesa] = @G3_Diseno_TicMesa, [G3_Impresora_Comprobante_TicMesa] = @G3_Impresora_Comprobante_TicMesa, [G3_Diseno_Comprobante_TicMesa] = @G3_Diseno_Comprobante_TicMesa, [G3_Salon1] = @G3_Salon1, [G3_Salon2] = @G3_Salon2, [G3_Salon3] = @G3_Salon3, [G3_Salon4] = @G3_Salon4, [G3_Salon5] = @G3_Salon5, [G3_Peticion_Comensales] = @G3_Peticion_Comensales, [G3_Aplicar_Hora_Feliz] = @G3_Aplicar_Hora_Feliz, [G3_Edicion_Aut_Menu] = @G3_Edicion_Aut_Menu, [G3_Edicion_Aut_FastFood] = @G3_Edicion_Aut_FastFood, [G3_Peticion_Cambio] = @G3_Peticion_Cambio, [ForzadoSol] = @ForzadoSol, [G1_Modo_Nombres_Largos] = @G1_Modo_Nombres_Largos, [G2_Modo_Nombres_Largos] = @G2_Modo_Nombres_Largos, [G3_Modo_Nombres_Largos] = @G3_Modo_Nombres_Largos, [G1_Visualizar_Nivel_Comandas] = @G1_Visualizar_Nivel_Comandas, [G2_Visualizar_Nivel_Comandas] = @G2_Visualizar_Nivel_Comandas, [G3_Visualizar_Nivel_Comandas] = @G3_Visualizar_Nivel_Comandas, [G1_Pago_Directo] = @G1_Pago_Directo, [G2_Pago_Directo] = @G2_Pago_Directo, [G3_Pago_Directo] = @G3_Pago_Directo, [G1_No_Permitir_Cambio_Empleado_Por_Operacion] = @G1_No_Permitir_Cambio_Empleado_Por_Operacion, [G2_No_Permitir_Cambio_Empleado_Por_Operacion] = @G2_No_Permitir_Cambio_Empleado_Por_Operacion, [G3_No_Permitir_Cambio_Empleado_Por_Operacion] = @G3_No_Permitir_Cambio_Empleado_Por_Operacion, [TipoConexion] = @TipoConexion, [G1_Obligatorio_EntrarComensales] = @G1_Obligatorio_EntrarComensales, [G2_Obligatorio_EntrarComensales] = @G2_Obligatorio_EntrarComensales, [G3_Obligatorio_EntrarComensales] = @G3_Obligatorio_EntrarComensales WHERE (([Terminal] = @Original_Terminal) AND ([Descripcion] = @Original_Descripcion) AND ([Puerto_Serie] = @Original_Puerto_Serie) AND ([Num_Serie_Handy1] = @Original_Num_Serie_Handy1) AND ([Num_Serie_Handy2] = @Original_Num_Serie_Handy2) AND ([Num_Serie_Handy3] = @Original_Num_Serie_Handy3) AND ([Num_Serie_Handy4] = @Original_Num_Serie_Handy4) AND ([Num_Serie_Handy5] = @Original_Num_Serie_Handy5) AND ([Num_Serie_Handy6] = @Original_Num_Serie_Handy6) AND ([Num_Serie_Handy7] = @Original_Num_Serie_Handy7) AND ([Num_Serie_Handy8] = @Original_Num_Serie_Handy8) AND ([Num_Serie_Handy9] = @Original_Num_Serie_Handy9) AND ([Grupo_Obligatorio1] = @Original_Grupo_Obligatorio1) AND ([Grupo_Obligatorio2] = @Original_Grupo_Obligatorio2) AND ([Grupo_Obligatorio3] = @Original_Grupo_Obligatorio3) AND ([Grupo_Obligatorio4] = @Original_Grupo_Obligatorio4) AND ([Grupo_Obligatorio5] = @Original_Grupo_Obligatorio5) AND ([Grupo_Obligatorio6] = @Original_Grupo_Obligatorio6) AND ([Grupo_Obligatorio7] = @Original_Grupo_Obligatorio7) AND ([Grupo_Obligatorio8] = @Original_Grupo_Obligatorio8) AND ([Grupo_Obligatorio9] = @Original_Grupo_Obligatorio9) AND ([Camarero_Obligatorio1] = @Original_Camarero_Obligatorio1) AND ([Camarero_Obligatorio2] = @Original_Camarero_Obligatorio2) AND ([Camarero_Obligatorio3] = @Original_Camarero_Obligatorio3) AND ([Camarero_Obligatorio4] = @Original_Camarero_Obligatorio4) AND ([Camarero_Obligatorio5] = @Original_Camarero_Obligatorio5) AND ([Camarero_Obligatorio6] = @Original_Camarero_Obligatorio6) AND ([Camarero_Obligatorio7] = @Original_Camarero_Obligatorio7) AND ([Camarero_Obligatorio8] = @Original_Camarero_Obligatorio8) AND ([Camarero_Obligatorio9] = @Original_Camarero_Obligatorio9) AND ([Printer_Station1] = @Original_Printer_Station1) AND ([Printer_Station2] = @Original_Printer_Station2) AND ([Printer_Station3] = @Original_Printer_Station3) AND ([Printer_Station4] = @Original_Printer_Station4) AND ([Printer_Station5] = @Original_Printer_Station5) AND ([Activar_Modo_Demo] = @Original_Activar_Modo_Demo) AND ([G1_Grupo_Activo] = @Original_G1_Grupo_Activo) AND ([G1_Descripcion] = @Original_G1_Descripcion) AND ([G1_Num_Plantilla] = @Original_G1_Num_Plantilla) AND ([G1_Num_Perfil_DepArt] = @Original_G1_Num_Perfil_DepArt) AND ([G1_Ticket_Barra] = @Original_G1_Ticket_Barra) AND ([G1_Impresora_TicBarra] = @Original_G1_Impresora_TicBarra) AND ([G1_Diseno_TicBarra] = @Original_G1_Diseno_TicBarra) AND ([G1_Impresora_Comprobante_TicBarra] = @Original_G1_Impresora_Comprobante_TicBarra) AND ([G1_Diseno_Comprobante_TicBarra] = @Original_G1_Diseno_Comprobante_TicBarra) AND ([G1_Ticket_Mesa] = @Original_G1_Ticket_Mesa) AND ([G1_Impresora_TicMesa] = @Original_G1_Impresora_TicMesa) AND ([G1_Diseno_TicMesa] = @Original_G1_Diseno_TicMesa) AND ([G1_Impresora_Comprobante_TicMesa] = @Original_G1_Impresora_Comprobante_TicMesa) AND ([G1_Diseno_Comprobante_TicMesa] = @Original_G1_Diseno_Comprobante_TicMesa) AND ([G1_Salon1] = @Original_G1_Salon1) AND ([G1_Salon2] = @Original_G1_Salon2) AND ([G1_Salon3] = @Original_G1_Salon3) AND ([G1_Salon4] = @Original_G1_Salon4) AND ([G1_Salon5] = @Original_G1_Salon5) AND ([G1_Peticion_Comensales] = @Original_G1_Peticion_Comensales) AND ([G1_Aplicar_Hora_Feliz] = @Original_G1_Aplicar_Hora_Feliz) AND ([G1_Edicion_Aut_Menu] = @Original_G1_Edicion_Aut_Menu) AND ([G1_Edicion_Aut_FastFood] = @Original_G1_Edicion_Aut_FastFood) AND ([G1_Peticion_Cambio] = @Original_G1_Peticion_Cambio) AND ([G2_Grupo_Activo] = @Original_G2_Grupo_Activo) AND ([G2_Descripcion] = @Original_G2_Descripcion) AND ([G2_Num_Plantilla] = @Original_G2_Num_Plantilla) AND ([G2_Num_Perfil_DepArt] = @Original_G2_Num_Perfil_DepArt) AND ([G2_Ticket_Barra] = @Original_G2_Ticket_Barra) AND ([G2_Impresora_TicBarra] = @Original_G2_Impresora_TicBarra) AND ([G2_Diseno_TicBarra] = @Original_G2_Diseno_TicBarra) AND ([G2_Impresora_Comprobante_TicBarra] = @Original_G2_Impresora_Comprobante_TicBarra) AND ([G2_Diseno_Comprobante_TicBarra] = @Original_G2_Diseno_Comprobante_TicBarra) AND ([G2_Ticket_Mesa] = @Original_G2_Ticket_Mesa) AND ([G2_Impresora_TicMesa] = @Original_G2_Impresora_TicMesa) AND ([G2_Diseno_TicMesa] = @Original_G2_Diseno_TicMesa) AND ([G2_Impresora_Comprobante_TicMesa] = @Original_G2_Impresora_Comprobante_TicMesa) AND ([G2_Diseno_Comprobante_TicMesa] = @Original_G2_Diseno_Comprobante_TicMesa) AND ([G2_Salon1] = @Original_G2_Salon1) AND ([G2_Salon2] = @Original_G2_Salon2) AND ([G2_Salon3] = @Original_G2_Salon3) AND ([G2_Salon4] = @Original_G2_Salon4) AND ([G2_Salon5] = @Original_G2_Salon5) AND ([G2_Peticion_Comensales] = @Original_G2_Peticion_Comensales) AND ([G2_Aplicar_Hora_Feliz] = @Original_G2_Aplicar_Hora_Feliz) AND ([G2_Edicion_Aut_Menu] = @Original_G2_Edicion_Aut_Menu) AND ([G2_Edicion_Aut_FastFood] = @Original_G2_Edicion_Aut_FastFood) AND ([G2_Peticion_Cambio] = @Original_G2_Peticion_Cambio) AND ([G3_Grupo_Activo] = @Original_G3_Grupo_Activo) AND ([G3_Descripcion] = @Original_G3_Descripcion) AND ([G3_Num_Plantilla] = @Original_G3_Num_Plantilla) AND ([G3_Num_Perfil_DepArt] = @Original_G3_Num_Perfil_DepArt) AND ([G3_Ticket_Barra] = @Original_G3_Ticket_Barra) AND ([G3_Impresora_TicBarra] = @Original_G3_Impresora_TicBarra) AND ([G3_Diseno_TicBarra] = @Original_G3_Diseno_TicBarra) AND ([G3_Impresora_Comprobante_TicBarra] = @Original_G3_Impresora_Comprobante_TicBarra) AND ([G3_Diseno_Comprobante_TicBarra] = @Original_G3_Diseno_Comprobante_TicBarra) AND ([G3_Ticket_Mesa] = @Original_G3_Ticket_Mesa) AND ([G3_Impresora_TicMesa] = @Original_G3_Impresora_TicMesa) AND ([G3_Diseno_TicMesa] = @Original_G3_Diseno_TicMesa) AND ([G3_Impresora_Comprobante_TicMesa] = @Original_G3_Impresora_Comprobante_TicMesa) AND ([G3_Diseno_Comprobante_TicMesa] = @Original_G3_Diseno_Comprobante_TicMesa) AND ([G3_Salon1] = @Original_G3_Salon1) AND ([G3_Salon2] = @Original_G3_Salon2) AND ([G3_Salon3] = @Original_G3_Salon3) AND ([G3_Salon4] = @Original_G3_Salon4) AND ([G3_Salon5] = @Original_G3_Salon5) AND ([G3_Peticion_Comensales] = @Original_G3_Peticion_Comensales) AND ([G3_Aplicar_Hora_Feliz] = @Original_G3_Aplicar_Hora_Feliz) AND ([G3_Edicion_Aut_Menu] = @Original_G3_Edicion_Aut_Menu) AND ([G3_Edicion_Aut_FastFood] = @Original_G3_Edicion_Aut_FastFood) AND ([G3_Peticion_Cambio] = @Original_G3_Peticion_Cambio) AND ([ForzadoSol] = @Original_ForzadoSol) AND ([G1_Modo_Nombres_Largos] = @Original_G1_Modo_Nombres_Largos) AND ([G2_Modo_Nombres_Largos] = @Original_G2_Modo_Nombres_Largos) AND ([G3_Modo_Nombres_Largos] = @Original_G3_Modo_Nombres_Largos) AND ([G1_Visualizar_Nivel_Comandas] = @Original_G1_Visualizar_Nivel_Comandas) AND ([G2_Visualizar_Nivel_Comandas] = @Original_G2_Visualizar_Nivel_Comandas) AND ([G3_Visualizar_Nivel_Comandas] = @Original_G3_Visualizar_Nivel_Comandas) AND ([G1_Pago_Directo] = @Original_G1_Pago_Directo) AND ([G2_Pago_Directo] = @Original_G2_Pago_Directo) AND ([G3_Pago_Directo] = @Original_G3_Pago_Directo) AND ([G1_No_Permitir_Cambio_Empleado_Por_Operacion] = @Original_G1_No_Permitir_Cambio_Empleado_Por_Operacion) AND ([G2_No_Permitir_Cambio_Empleado_Por_Operacion] = @Original_G2_No_Permitir_Cambio_Empleado_Por_Operacion) AND ([G3_No_Permitir_Cambio_Empleado_Por_Operacion] = @Original_G3_No_Permitir_Cambio_Empleado_Por_Operacion) AND ([TipoConexion] = @Original_TipoConexion) AND ([G1_Obligatorio_EntrarComensales] = @Original_G1_Obligatorio_EntrarComensales) AND ([G2_Obligatorio_EntrarComensales] = @Original_G2_Obligatorio_EntrarComensales) AND ([G3_Obligatorio_EntrarComensales] = @Original_G3_Obligatorio_EntrarComensales))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Serie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puerto_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Handy9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer_Station1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer_Station2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer_Station3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer_Station4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer_Station5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Grupo_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Num_Plantilla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Grupo_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Num_Plantilla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Ticket_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Ticket_Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Peticion_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Grupo_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Num_Plantilla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Ticket_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Ticket_Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Peticion_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ForzadoSol", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ForzadoSol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoConexion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G2_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G3_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Serie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puerto_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Handy9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Handy9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Obligatorio9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Printer_Station1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Printer_Station2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Printer_Station3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Printer_Station4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Printer_Station5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer_Station5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Grupo_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Num_Plantilla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Salon5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Grupo_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Num_Plantilla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Ticket_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Ticket_Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Salon5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Peticion_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Grupo_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Num_Plantilla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Num_Plantilla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Ticket_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Ticket_Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Salon5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Peticion_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ForzadoSol", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ForzadoSol", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Modo_Nombres_Largos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Modo_Nombres_Largos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoConexion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G2_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G2_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G3_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G3_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
    End Class
End Namespace

