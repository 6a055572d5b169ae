Option Explicit On
Option Strict On

Imports CapaUtil
Imports CapaDatos
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Fields bind to Config_Jalsavelnda through ConfigBindingSource in InitializeComponent.
''' </summary>
Public Class ConfigJalsavelndaForm

    ''' <summary>
    ''' The IP_Entrada column is bound to IpEntradaTextEditor, not here.
    ''' </summary>
    Private Property IP_Entrada As System.Windows.Forms.Control

End Class
