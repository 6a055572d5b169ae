' Declares the fields of a form derived from CapaUtil.zFormBase: a tab strip with five tab page
' containers, twenty-four TellaNoBotonSinFoco buttons and one TellaNoEditorCheck, all WithEvents,
' plus a private array of grids and an Integer index.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PackDefinitionForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles in other parts of this partial class follow
    ''' whatever instance is assigned here; assigning a new control moves them to it.
    ''' </summary>
    Friend WithEvents TabStrip As CapaUtil.TellaNoPestanya
    ''' <summary>
    ''' Each page container holds one tab page's contents; a control must be added to a page to
    ''' appear on it.
    ''' </summary>
    Friend WithEvents TabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' The buttons are separate fields, not an array, so each needs its own handler or its own
    ''' entry in a Handles list.
    ''' </summary>
    Friend WithEvents SuperiorLineButton1 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton3 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton5 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton6 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton7 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton9 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton10 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton11 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton13 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton14 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton15 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton17 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton18 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton19 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton21 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton22 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton23 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton25 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton26 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton27 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton28 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton29 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SuperiorLineButton30 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RequiredGroupCheck5 As CapaUtil.TellaNoEditorCheck

    ''' <summary>
    ''' Declared without a size, so it is Nothing until an array is assigned; reading an element or
    ''' Length before then throws a NullReferenceException.
    ''' </summary>
    Private _grids() As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' Starts at 0 until set, which as an index into _grids addresses its first element.
    ''' </summary>
    Private _selectedIndex As Integer

End Class
