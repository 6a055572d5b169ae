' Declares the controls and working state of a Windows Forms form as fields of a partial class,
' with no methods here. The Friend WithEvents fields hold labels, label-format controls, panels
' and non-focus buttons, plus a typed dataset, a binding source and a calculator control, so event
' handlers in the class can attach to them through Handles clauses. The private fields below them
' hold the form's state: six Boolean flags, an amount array, a data table, the working and source
' orders, two colors, a display mode from the nested enum, two integer indexes, a list of ids and
' three Boolean flag arrays. Importing System.Math lets members such as Round or Abs be called
' without the Math prefix.
Imports System.Math

Imports CapaDatos
Imports CapaRecursos.Recursos

Imports FormsBackOffice.gWiFi
Imports CapaUtil.Utilidades
Imports Handys
Imports CapaDatos.Mesas
Imports CapaDatos_Stocks
Imports CapaDatos.Comandas
Imports CapaDatos.Consumos
Imports CapaDatos.Productos
Imports CapaDatos.Impresoras
Imports CapaDatos.Camareros
Imports ServidorJalsavelnda.AdminImpresoras
Imports Perifericos
Imports FormsBackOffice.PuestosImpresion
Imports ReportUtilCRXI
Imports CapaDatos.Clientes
Imports CapaDatos.Fidelizacion
Imports CapaDatos_Gestion
Imports CapaDatos.Empleados
Imports FormsBackOffice
Imports CapaDatos_Comunicaciones
Imports System.Drawing.Drawing2D
Imports FormsBasicos

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class OrderEntryForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds components that are not controls. An IContainer disposes the components added to it
    ''' when it is itself disposed, so anything placed in it lives as long as the container.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this control is declared WithEvents, assigning a new object to the field moves
    ''' Handles-bound handlers from the old object to the new one. Assigning Nothing silently stops
    ''' those handlers. The same holds for every WithEvents field below.
    ''' </summary>
    Friend WithEvents _captionLabel01 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat01 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel03 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel02 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat02 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel04 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel03 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat03 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _captionLabel04 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat04 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _noFocusButton01 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton02 As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' The numeric suffixes on the panel fields skip values (03, 04, 06, 07, 09 and so on). They
    ''' are only part of each name and cannot be used to step through the panels by number.
    ''' </summary>
    Friend WithEvents _sectionPanel06 As System.Windows.Forms.Panel
    Friend WithEvents _sectionPanel07 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel05 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat05 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel09 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel06 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat06 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel10 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel07 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat07 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _captionLabel08 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat08 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _noFocusButton03 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton04 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton05 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sectionPanel12 As System.Windows.Forms.Panel
    Friend WithEvents _noFocusButton06 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton07 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sectionPanel13 As System.Windows.Forms.Panel
    Friend WithEvents _noFocusButton08 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton09 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sectionPanel14 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel09 As System.Windows.Forms.Label
    Friend WithEvents _noFocusButton10 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton11 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton12 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sectionPanel15 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel10 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel11 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel12 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel13 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel14 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat09 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _captionLabel15 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat10 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel19 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel16 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat11 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel20 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel17 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat12 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _noFocusButton13 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton14 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sectionPanel22 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel18 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat13 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel23 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel19 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat14 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _captionLabel20 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat15 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel25 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel21 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat16 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _noFocusButton15 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton16 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sectionPanel26 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel22 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat17 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel28 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel23 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat18 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel29 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel24 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat19 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel30 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel25 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat20 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _noFocusButton17 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton18 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sectionPanel31 As System.Windows.Forms.Panel
    Friend WithEvents _sectionPanel32 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel26 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat21 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _captionLabel27 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat22 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel34 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel28 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat23 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel35 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel29 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat24 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _noFocusButton19 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton20 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sectionPanel37 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel30 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat25 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel38 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel31 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat26 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _captionLabel32 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat27 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _sectionPanel40 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel33 As System.Windows.Forms.Label
    Friend WithEvents _labelFormat28 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _noFocusButton21 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _noFocusButton22 As CapaUtil.TellaNoBotonSinFoco
    ''' <summary>
    ''' Typed dataset from the CapaDatos library. Being WithEvents, it can raise events to handlers
    ''' in this class just as the control fields can.
    ''' </summary>
    Friend WithEvents _orderDataSet As CapaDatos.DsComandas
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it and tracks a current
    ''' position. Changing its DataSource or its position changes what every control bound through
    ''' it shows.
    ''' </summary>
    Friend WithEvents _bindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _calculator As CapaUtil.zCalculadora
    Friend WithEvents _sectionPanel41 As System.Windows.Forms.Panel
    Friend WithEvents _noFocusButton23 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _sectionPanel42 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel34 As System.Windows.Forms.Label
    Friend WithEvents _sectionPanel43 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel35 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel36 As System.Windows.Forms.Label
    Friend WithEvents _sectionPanel45 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel37 As System.Windows.Forms.Label
    Friend WithEvents _sectionPanel46 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel38 As System.Windows.Forms.Label
    Friend WithEvents _sectionPanel47 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel39 As System.Windows.Forms.Label
    Friend WithEvents _sectionPanel48 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel40 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel41 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel42 As System.Windows.Forms.Label
    Friend WithEvents _sectionPanel51 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel43 As System.Windows.Forms.Label
    Friend WithEvents _sectionPanel52 As System.Windows.Forms.Panel
    Friend WithEvents _captionLabel44 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel45 As System.Windows.Forms.Label
    Friend WithEvents _noFocusButton24 As CapaUtil.TellaNoBotonSinFoco

    ''' <summary>
    ''' Boolean fields start as False, so each of these six flags is off on a new form until code
    ''' sets it.
    ''' </summary>
    Private _isLoaded As Boolean
    Private _isDirty As Boolean
    Private _isCalculating As Boolean
    Private _isSelecting As Boolean
    Private _isUpdating As Boolean
    Private _isTotalsVisible As Boolean
    ''' <summary>
    ''' Decimal holds base-10 values exactly, so adding 0.10 and 0.20 gives 0.30 with no binary
    ''' rounding error. The array is Nothing until it is allocated, and indexing it before then
    ''' throws NullReferenceException.
    ''' </summary>
    Private _amounts As Decimal()
    ''' <summary>
    ''' Nothing until assigned. A DataTable's rows and columns are changed in place, so any code
    ''' holding the same reference sees every edit.
    ''' </summary>
    Private _orderTable As System.Data.DataTable
    ''' <summary>
    ''' The order being split (a copy of the caller's) and the orders of its parts, one a part.
    ''' </summary>
    Private _workingOrder As Order2
    ''' <summary>
    ''' Putting the parentheses on the name declares the same Order2 array as writing Order2(). It
    ''' stays Nothing until it is sized or assigned.
    ''' </summary>
    Private _sourceOrders() As Order2
    ''' <summary>
    ''' Color is a structure whose default value is Color.Empty. Both color fields therefore start
    ''' empty, with IsEmpty True, rather than as black.
    ''' </summary>
    Private _foreColor As System.Drawing.Color
    Private _defaultColor As System.Drawing.Color
    ''' <summary>
    ''' An enum field defaults to 0, which DisplayMode maps to First, so a new form starts in First
    ''' without any assignment.
    ''' </summary>
    Private _currentState As OrderEntryForm2.DisplayMode

    ''' <summary>
    ''' Each member has an explicit value from 0 to 3, so an Integer always converts to the same
    ''' member; for example, CType(2, DisplayMode) gives Third. VB does not reject other numbers, so
    ''' CType(4, DisplayMode) yields an unnamed value that matches no member.
    ''' </summary>
    Private Enum DisplayMode
        First = 0
        Second = 1
        Third = 2
        Fourth = 3
    End Enum

    ''' <summary>
    ''' Starts at 0, which is also the first index of a zero-based list. On a new form this field
    ''' alone cannot tell "nothing chosen" from "first item chosen".
    ''' </summary>
    Private _selectedIndex As Integer
    Private _pageIndex As Integer
    ''' <summary>
    ''' Nothing until created with New. A List(Of Integer) keeps insertion order and accepts
    ''' duplicates, so adding the same id twice stores it twice.
    ''' </summary>
    Private _selectedIds As System.Collections.Generic.List(Of Integer)
    ''' <summary>
    ''' Each of the three flag arrays is Nothing until allocated. In VB the array bound is the upper
    ''' index, so New Boolean(n) {} gives n + 1 elements, all False; for example, New Boolean(3) {}
    ''' holds 4 flags.
    ''' </summary>
    Private _enabledFlags As Boolean()
    Private _visibleFlags As Boolean()
    Private _checkedFlags As Boolean()

End Class
