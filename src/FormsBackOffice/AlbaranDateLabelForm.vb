' Declares the AlbaranDateLabelForm class with one class-level field of type CapaUtil.zClsFoco.
Imports System.Windows.Forms
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos.Util
Imports CapaDatosProcesos
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports CapaDatos_Comunicaciones
Imports Infragistics.Win.UltraWinGrid

Public Class AlbaranDateLabelForm


    ''' <summary>
    ''' Dim at class level makes this field private, and it holds Nothing until something assigns
    ''' it.
    ''' </summary>
    Dim mnejador As CapaUtil.zClsFoco

End Class
