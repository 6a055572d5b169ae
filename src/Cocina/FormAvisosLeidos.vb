' Shows the comanda notices already marked as read, listed in a grid through a binding source
' filtered on Leido. The constructor fits the form and grid font to the screen from a 1024x768
' layout, then AsingarDatos must supply the table.
Option Strict On
Imports System.Drawing 
Imports CapaUtil
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatosCocina

Public Class FormAvisosLeidos
    Inherits FormBaseVisualConPie

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()

        Me.Icon = zClsAplicacion.IconoDeLaAplicacion

        '*** RESOLUCION (1024x768) ********************************
        Dim Scr As Screen = Screen.FromControl(Me)
        ' Ratio of screen height to 768; a 1080-pixel screen gives 1.40625.
        Dim ProporcionY As Single = CSng(Scr.Bounds.Height / 768)    '1024x768
        Me.Scale(New SizeF(CSng(Scr.Bounds.Width / 1024), ProporcionY))   '1024x768
        ' The grid font is enlarged separately, by the vertical ratio only.
        Me.EscalaFuenteControl(Me.GridComanda, ProporcionY)

    End Sub

    Public Sub AsingarDatos(ByVal dtAvisos As DsMonitorCocina.AvisoDeComandaDataTable)

        Me.AvisoDeComandaBindingSource.DataSource = dtAvisos
        ' Only rows whose Leido column is True are shown; the table itself is not altered.
        Me.AvisoDeComandaBindingSource.Filter = "Leido = True"

    End Sub

    Private Sub EscalaFuenteControl(ByVal Ctrl As Control, ByVal Proporcion As Single)

        ' A 10 pt font at ratio 1.25 becomes 12.5 pt, keeping family and style.
        Ctrl.Font = New Font(Ctrl.Font.FontFamily, Ctrl.Font.SizeInPoints * Proporcion, Ctrl.Font.Style)

    End Sub

#End Region

    Private Sub TellaNoBotonSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonSalir.Click
        Me.Close()
    End Sub

    Private Sub TellaNoBotonScrollAbajo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonScrollAbajo.Click
        ' Pages the active scroll region down; the Arriba button pages up.
        Me.GridComanda.ActiveRowScrollRegion.Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.PageDown)
    End Sub

    Private Sub TellaNoBotonScrollArriba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonScrollArriba.Click
        Me.GridComanda.ActiveRowScrollRegion.Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.PageUp)
    End Sub


End Class
