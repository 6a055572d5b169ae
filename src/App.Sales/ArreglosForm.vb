' Declares shared state for this part of ArreglosForm, with no methods: a date-time value, the
' terminal's parameter row, the TPV printer row, a modistas table, a process flag, four colours
' and two option flags.
Imports CapaUtil
Imports System.Windows.Forms
Imports CapaDatosProcesos
Imports Perifericos
Imports CapaDatos
Imports CapaRecursos.ModuloInterface
Imports Infragistics.Win.UltraWinMaskedEdit
Imports CapaDatos_Gestion
Imports System.Drawing
Imports ReportUtilCRXI
Imports CapaDatos_Comunicaciones
Imports CapaUtil.Utilidades_Formularios
Imports FormsBasicos

Partial Public Class ArreglosForm
    Dim _vgDateTime As DateTime

    'Variables basicas del proceso.
    Dim _vg_ParametrosDelTerminal As DsParametrosTpv.ParametrosDelTerminalRow

    'Variables de impresion
    Dim _vg_ImpresoraTPV As DsImpresoras.ImpresorasRow
    ''' <summary>
    ''' As a typed DataTable reference, this field is Nothing until it is assigned.
    ''' </summary>
    Private _vg_Modistas As DsModistas.ModistasDataTable
    Private _vgFlagProceso As Boolean

#Region "PROPIEDADES "

    ''' <summary>
    ''' Color is a structure, so these four fields start as Color.Empty rather than Nothing.
    ''' </summary>
    Private _vgColor1 As Color
    Private _vgColor2 As Color
    Private _vgColor3 As Color
    Private _vgColor4 As Color

    Private _vgOpcion1 As Boolean
    Private _vgOpcion2 As Boolean
#End Region

End Class
