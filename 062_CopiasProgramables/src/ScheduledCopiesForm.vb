Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO.Compression
Imports Syncfusion.Licensing
Public Class ScheduledCopiesForm


    Private WithEvents SqlTools As CapaUtil.zClsHerramientasSQL
    Private ReadOnly Helper As SqlHelper
    Private Connection As New CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL
    Private ReadOnly BasePath As String
    Private CurrentPath As String
    Private CopiesData As CopiasProgramables.DsCopiasProg
    Private ScheduleTable As DataTable
    Private ReadOnly PendingItems As New Generic.List(Of String)
    Private ReadOnly LockObject As Object

    ''' <summary>
    ''' Values under this Run key start their program when the user logs on to Windows.
    ''' </summary>
    Const RunKeyPath = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
    ''' <summary>
    ''' Renaming this value leaves entries already written under the old name in place.
    ''' </summary>
    Const RunValueName As String = "CopiasProgramadasBRADETO"

    Private RunKey As Microsoft.Win32.RegistryKey
    Private IsRunning As Boolean
    Private Counter As Integer

End Class
