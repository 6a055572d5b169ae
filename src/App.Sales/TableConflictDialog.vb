' Adds three private fields to the partial TableConflictDialog class.
Imports System.Windows.Forms

Partial Public Class TableConflictDialog

    Private vc_tSalonActual As String
    Private sqlDsReservas_Desmontado As CapaDatos.DsReservas
    Private vl_iCodTurno As Integer


End Class
