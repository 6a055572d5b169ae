' Declares per-instance fields of a partial form class: an event-bound timer and state values,
' with two flags that start as True.
Option Explicit On
Option Strict On

Partial Public Class ReportListForm

  ''' <summary>
  ''' WithEvents lets Handles clauses in the class bind to this timer's events.
  ''' </summary>
  WithEvents TimerLimpiarLabelTermino As New System.Windows.Forms.Timer

#Region "Declaraciones"

  Dim PdatoTurno As Object
  Dim PdatoInforme As String
  Dim Pentrando As Boolean = True
  Dim PtermInicial As Integer
  Dim PtermFinal As Integer
  Dim PdatoSerieObjetos As Object
  Dim MeTeclado As CapaUtil.zFormTeclado
  Dim PentrandoCliente As Boolean = True

#End Region

End Class
