' Declares part of a form built on zFormBase, holding helper form references, a panel resizer, a
' stored point, a deletion flag and the current mode.
Partial Public Class LabelConfigurationForm
    Inherits CapaUtil.zFormBase

    Private FormCodigoDeBarras As CapaUtil.FormCodigoDeBarras
    Private PosicionIniCampoAsociado As Point
    Private SePuedenEliminar As Boolean

    Public Enum FormMode As Integer
        Standard = 0
        Alternate = 1
        Extended = 2
    End Enum
    ''' <summary>
    ''' Holds Standard (0) until assigned, because an unassigned enum field starts at zero.
    ''' </summary>
    Dim ModoFormulario As FormMode

    Private PanelResizeCLS As CapaUtil.PanelResize


#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Campos asociados
    ''' </summary>    
    Private WithEvents FormCampoAsociado As CapaUtil.FormCampoAsociado

#End Region

    ''' <summary>
    ''' Has no WithEvents, so unlike FormCampoAsociado its events cannot be bound with Handles
    ''' clauses.
    ''' </summary>
    Private FormCampoAsociadoSecundario As CapaUtil.FormCampoAsociado

End Class
