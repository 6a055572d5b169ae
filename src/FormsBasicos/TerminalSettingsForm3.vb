<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TerminalSettingsForm3
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A BindingSource keeps one current position. Every control bound through it shows and edits
    ''' that same row, and changing Position moves all of them at once.
    ''' </summary>
    Friend WithEvents bindingSourceMain As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Friend makes this field readable and assignable from any code in the same assembly, but not
    ''' from outside it. As a WithEvents field it is backed by a property: assigning a new object
    ''' unhooks every Handles-clause handler from the old object and hooks it to the new one. While
    ''' the field is Nothing, none of those handlers runs.
    ''' </summary>
    Friend WithEvents tabControl As CapaUtil.TellaNoPestanya
    ''' <summary>
    ''' The declared type fixes which events a Handles clause on maintenanceButton1 may name, and
    ''' naming an event that CapaUtil.TellaNoBotonMto does not raise fails to compile. Declaring the
    ''' field creates no instance, so reading a member of it before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents maintenanceButton1 As CapaUtil.TellaNoBotonMto
    ''' <summary>
    ''' Assigning Nothing to associatedLabel1 later also detaches any handlers bound to it through
    ''' Handles, because the WithEvents setter removes them before it stores the new value.
    ''' </summary>
    Friend WithEvents associatedLabel1 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton2 As CapaUtil.TellaNoBotonMto
    Friend WithEvents associatedLabel2 As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' UltraTabPageControl is a Control with its own Controls collection. Hiding or disabling
    ''' tabPage2 therefore hides or disables every control placed on it, and the Location of each of
    ''' those controls is measured from the page's client area, not from the form's.
    ''' </summary>
    Friend WithEvents tabPage2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' maintenanceButton3 and maintenanceButton4 are separate objects of the same type. One method
    ''' can serve both by listing each in a single Handles clause, as long as the method's
    ''' parameters match the event's delegate.
    ''' </summary>
    Friend WithEvents maintenanceButton3 As CapaUtil.TellaNoBotonMto
    Friend WithEvents maintenanceButton4 As CapaUtil.TellaNoBotonMto
    Friend WithEvents associatedLabel4 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton5 As CapaUtil.TellaNoBotonMto
    Friend WithEvents associatedLabel5 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton6 As CapaUtil.TellaNoBotonMto
    Friend WithEvents associatedLabel6 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton7 As CapaUtil.TellaNoBotonMto
    Friend WithEvents associatedLabel7 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton8 As CapaUtil.TellaNoBotonMto
    Friend WithEvents associatedLabel8 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton9 As CapaUtil.TellaNoBotonMto
    Friend WithEvents associatedLabel9 As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' Because the field is Friend WithEvents, another class in the assembly can replace it at run
    ''' time. After that, the handlers follow the new object, and the old one, if it is still on
    ''' screen, no longer triggers them.
    ''' </summary>
    Friend WithEvents maintenanceButton10 As CapaUtil.TellaNoBotonMto
    Friend WithEvents associatedLabel10 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton11 As CapaUtil.TellaNoBotonMto
    Friend WithEvents associatedLabel11 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton12 As CapaUtil.TellaNoBotonMto
    Friend WithEvents associatedLabel12 As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' Controls placed on a page that is not selected still exist and keep their property values.
    ''' Switching pages changes which page is visible, not which controls exist.
    ''' </summary>
    Friend WithEvents tabPage3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' A GroupBox is a container. Setting Enabled to False on sectionGroup1 makes every child
    ''' report Enabled as False, even a child whose own Enabled was left True, and setting it back
    ''' to True restores them.
    ''' </summary>
    Friend WithEvents sectionGroup1 As System.Windows.Forms.GroupBox
    Friend WithEvents tabPage4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' A GroupBox cannot take focus itself. Tabbing into it moves focus to its first child by
    ''' TabIndex, and the TabIndex values of its children are ordered only against each other, not
    ''' against controls outside the group.
    ''' </summary>
    Friend WithEvents sectionGroup2 As System.Windows.Forms.GroupBox
    Friend WithEvents associatedLabel13 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents associatedLabel14 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton13 As CapaUtil.TellaNoBotonMto
    ''' <summary>
    ''' searchButton14 is the first field of type CapaUtil.TellaNoBotonBuscador. Declaring it sets
    ''' neither its parent nor its position; both come from property assignments made after an
    ''' instance is stored here.
    ''' </summary>
    Friend WithEvents searchButton14 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel15 As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' Like the other fields, grid is Nothing until assigned. A handler for some other control that
    ''' runs earlier and reads grid throws NullReferenceException, so the order of assignment
    ''' matters when handlers touch several controls.
    ''' </summary>
    Friend WithEvents grid As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' Controls bound through bindingSourceGrid keep their own current position. Moving through
    ''' those rows leaves the position of bindingSourceMain unchanged, and the reverse also holds.
    ''' </summary>
    Friend WithEvents bindingSourceGrid As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Each page field has the same Infragistics type as tabPage2. Which page a control belongs to
    ''' is set by adding it to that page's Controls collection, not by where its field is declared
    ''' here.
    ''' </summary>
    Friend WithEvents tabPage5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents sectionGroup3 As System.Windows.Forms.GroupBox
    Friend WithEvents sectionGroup4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' GroupBoxes are nested by adding one to another's Controls collection, and a child's Location
    ''' is then relative to its parent group. For example, a group at X 12 inside a parent at X 100
    ''' is drawn at X 112 on the page, and moving the parent by 10 moves the child by the same 10.
    ''' </summary>
    Friend WithEvents sectionGroup5 As System.Windows.Forms.GroupBox
    Friend WithEvents maintenanceButton14 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton15 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel16 As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' A Label never takes focus. If its Text contains an ampersand and UseMnemonic is left True,
    ''' the ampersand is hidden, the next letter is underlined, and Alt plus that letter moves focus
    ''' to the next control in tab order. To show a literal ampersand, write two of them.
    ''' </summary>
    Friend WithEvents hintLabel1 As System.Windows.Forms.Label
    Friend WithEvents hintLabel2 As System.Windows.Forms.Label
    Friend WithEvents sectionGroup6 As System.Windows.Forms.GroupBox
    Friend WithEvents maintenanceButton15 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton16 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel17 As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' A ToolStripButton is a component, not a Control. It lives in its ToolStrip's Items
    ''' collection and never in a Controls collection, so code that walks Controls will not reach
    ''' it.
    ''' </summary>
    Friend WithEvents toolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents maintenanceButton16 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton17 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel18 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton17 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton18 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel19 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton18 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton19 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel20 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton19 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton20 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents sectionGroup7 As System.Windows.Forms.GroupBox
    Friend WithEvents sectionGroup8 As System.Windows.Forms.GroupBox
    Friend WithEvents sectionGroup9 As System.Windows.Forms.GroupBox
    Friend WithEvents sectionGroup10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Label with AutoSize True resizes to fit its Text, so longer text can grow it over
    ''' neighbouring controls. With AutoSize False, any text beyond its bounds is clipped.
    ''' </summary>
    Friend WithEvents hintLabel3 As System.Windows.Forms.Label
    Friend WithEvents sectionGroup11 As System.Windows.Forms.GroupBox
    Friend WithEvents hintLabel4 As System.Windows.Forms.Label
    Friend WithEvents associatedLabel21 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton20 As CapaUtil.TellaNoBotonMto
    ''' <summary>
    ''' Disposing a ToolStrip disposes the items in its Items collection, so toolStripButton2 is
    ''' released together with the strip that holds it.
    ''' </summary>
    Friend WithEvents toolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents maintenanceButton21 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton21 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel22 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton22 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton22 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintLabel5 As System.Windows.Forms.Label
    Friend WithEvents maintenanceButton23 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton23 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel23 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton24 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton24 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents sectionGroup12 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' hintNumericEditor1 shares its type with hintNumericEditor2 through hintNumericEditor5. The
    ''' declaration sets no range, format or binding, so any limit on the value comes from
    ''' properties set on the instance.
    ''' </summary>
    Friend WithEvents hintNumericEditor1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents sectionGroup13 As System.Windows.Forms.GroupBox
    Friend WithEvents sectionGroup14 As System.Windows.Forms.GroupBox
    Friend WithEvents sectionGroup15 As System.Windows.Forms.GroupBox
    Friend WithEvents maintenanceButton25 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton25 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents sectionGroup16 As System.Windows.Forms.GroupBox
    Friend WithEvents searchButton26 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel24 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents associatedLabel25 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents searchButton27 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents tabPage7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents associatedLabel26 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton26 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton28 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel27 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents hintLabel6 As System.Windows.Forms.Label
    Friend WithEvents maintenanceButton27 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton29 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel28 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents tabPage8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents hintNumericEditor2 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents maintenanceButton28 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton30 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents maintenanceButton29 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton31 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel29 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton30 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton32 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel30 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents hintNumericEditor3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents hintNumericEditor4 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents maintenanceButton31 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton33 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintNumericEditor5 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents sectionGroup17 As System.Windows.Forms.GroupBox
    Friend WithEvents maintenanceButton32 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton34 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel31 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton33 As CapaUtil.TellaNoBotonMto
    Friend WithEvents maintenanceButton34 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton35 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel32 As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' hintCheck1 and hintCheck2 share a type but are separate WithEvents fields. A change on one
    ''' raises events only from that object and never runs a handler that is bound only to the
    ''' other.
    ''' </summary>
    Friend WithEvents hintCheck1 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents hintCheck2 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Each lettered BindingSource from here on has its own current position, independent of
    ''' bindingSourceMain and of the others. Moving one does not move controls bound through any
    ''' other.
    ''' </summary>
    Friend WithEvents bindingSourceA As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Setting Position on a BindingSource is clamped to the list. With Count 5, assigning 9 leaves
    ''' Position at 4, and assigning -3 leaves it at 0.
    ''' </summary>
    Friend WithEvents bindingSourceB As System.Windows.Forms.BindingSource
    Friend WithEvents maintenanceButton35 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton36 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents associatedLabel33 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton36 As CapaUtil.TellaNoBotonMto
    Friend WithEvents hintLabel7 As System.Windows.Forms.Label
    Friend WithEvents searchButton37 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents sectionGroup18 As System.Windows.Forms.GroupBox
    Friend WithEvents hintLabel8 As System.Windows.Forms.Label
    ''' <summary>
    ''' A BindingSource whose list is empty has Count 0, Position -1 and Current Nothing. Code that
    ''' reads Current must handle Nothing before it casts the result.
    ''' </summary>
    Friend WithEvents bindingSourceC As System.Windows.Forms.BindingSource
    Friend WithEvents bindingSourceD As System.Windows.Forms.BindingSource
    Friend WithEvents bindingSourceE As System.Windows.Forms.BindingSource
    Friend WithEvents bindingSourceF As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' MoveNext on the last row leaves Position where it is. With Count 3 and Position 2, MoveNext
    ''' keeps Position at 2 and raises no move.
    ''' </summary>
    Friend WithEvents bindingSourceG As System.Windows.Forms.BindingSource
    Friend WithEvents bindingSourceH As System.Windows.Forms.BindingSource
    Friend WithEvents bindingSourceI As System.Windows.Forms.BindingSource
    Friend WithEvents bindingSourceJ As System.Windows.Forms.BindingSource
    Friend WithEvents bindingSourceK As System.Windows.Forms.BindingSource
    Friend WithEvents bindingSourceL As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' clickButton13 to clickButton20 are eight fields of one type declared together. If their
    ''' event follows the sender pattern, one handler listing all eight in its Handles clause can
    ''' tell them apart by comparing sender with Is against each field.
    ''' </summary>
    Friend WithEvents clickButton13 As CapaUtil.TellaNoBotonClick
    Friend WithEvents clickButton14 As CapaUtil.TellaNoBotonClick
    Friend WithEvents clickButton15 As CapaUtil.TellaNoBotonClick
    Friend WithEvents clickButton16 As CapaUtil.TellaNoBotonClick
    Friend WithEvents clickButton17 As CapaUtil.TellaNoBotonClick
    Friend WithEvents clickButton18 As CapaUtil.TellaNoBotonClick
    Friend WithEvents clickButton19 As CapaUtil.TellaNoBotonClick
    Friend WithEvents clickButton20 As CapaUtil.TellaNoBotonClick
    ''' <summary>
    ''' From here the fields repeat in sets of a maintenance button, a search button, a text editor
    ''' and an associated label, with the maintenance buttons numbered 37 to 45. The declarations
    ''' alone do not tie any one of these fields to another.
    ''' </summary>
    Friend WithEvents maintenanceButton37 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton38 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents associatedLabel34 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton38 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton39 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents associatedLabel35 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton39 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton40 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents associatedLabel36 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton40 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton41 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor6 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents associatedLabel37 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton41 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton42 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor7 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents associatedLabel38 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton42 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton43 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor8 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents associatedLabel39 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton43 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton44 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor9 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents associatedLabel40 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton44 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton45 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor10 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents associatedLabel41 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton45 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton46 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor11 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents associatedLabel42 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents maintenanceButton46 As CapaUtil.TellaNoBotonMto
    Friend WithEvents hintLabel9 As System.Windows.Forms.Label
    Friend WithEvents searchButton47 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintTextEditor12 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents associatedLabel43 As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' Changing Position on a BindingSource first ends the pending edit of the row being left, so
    ''' values typed into controls bound through bindingSourceM are committed before the move.
    ''' </summary>
    Friend WithEvents bindingSourceM As System.Windows.Forms.BindingSource
    Friend WithEvents bindingSourceN As System.Windows.Forms.BindingSource
    Friend WithEvents clickButton21 As CapaUtil.TellaNoBotonClick
    Friend WithEvents searchButton48 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel44 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents clickButton22 As CapaUtil.TellaNoBotonClick
    Friend WithEvents searchButton49 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel45 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents clickButton23 As CapaUtil.TellaNoBotonClick
    Friend WithEvents hintTextEditor13 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents searchButton50 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents associatedLabel46 As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' AddNew on a BindingSource whose AllowNew is False throws InvalidOperationException. AllowNew
    ''' turns False when the underlying list is fixed-size or read-only.
    ''' </summary>
    Friend WithEvents bindingSourceO As System.Windows.Forms.BindingSource
    Friend WithEvents maintenanceButton47 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton51 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents hintLabel10 As System.Windows.Forms.Label
    Friend WithEvents clickButton24 As CapaUtil.TellaNoBotonClick
    ''' <summary>
    ''' sectionGroup19 is the last GroupBox declared. The Text of a GroupBox is drawn into its top
    ''' border, so a caption longer than the group's width is cut off rather than widening the
    ''' group.
    ''' </summary>
    Friend WithEvents sectionGroup19 As System.Windows.Forms.GroupBox
    Friend WithEvents clickButton25 As CapaUtil.TellaNoBotonClick
    Friend WithEvents clickButton26 As CapaUtil.TellaNoBotonClick
    Friend WithEvents hintLabel11 As System.Windows.Forms.Label
    Friend WithEvents maintenanceButton48 As CapaUtil.TellaNoBotonMto
    Friend WithEvents searchButton52 As CapaUtil.TellaNoBotonBuscador
    ''' <summary>
    ''' associatedLabel47 is the last control field. Like every field above it, it is Nothing until
    ''' assigned, and after the form is disposed it still holds a reference to the disposed object
    ''' unless it is set to Nothing.
    ''' </summary>
    Friend WithEvents associatedLabel47 As CapaUtil.TellaNoLabelAsociado

    ''' <summary>
    ''' This dictionary is Private and not WithEvents, so no Handles clause can bind to it, and
    ''' nothing declared here gives it a value. Until something assigns it, it is Nothing and any
    ''' lookup throws NullReferenceException. Once it is filled, indexing with a TipoSerieEnTerminal
    ''' that has no entry throws KeyNotFoundException, and TryGetValue returns False instead. Add
    ''' with a key already present throws ArgumentException, so each series type maps to at most one
    ''' BindingSource.
    ''' </summary>
    Private _seriesBindingSourcesByTerminalType As Dictionary(Of CapaUtil.ModTiposTpv.TipoSerieEnTerminal, BindingSource)

End Class
