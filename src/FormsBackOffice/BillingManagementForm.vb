' Declares a form derived from CapaUtil.FormBaseVisual that holds a zClsFoco field, a StreamReader
' and a text encoding.
Option Strict Off

Imports System.IO
Imports CapaDatos
Imports CapaUtil
Imports CapaDatosProcesos
Imports System.Text
Imports System.Drawing.Printing
Imports System.Data.SqlClient


Public Class BillingManagementForm
    Inherits CapaUtil.FormBaseVisual

    ''' <summary>
    ''' WithEvents lets methods in this class handle fFoco's events through Handles clauses.
    ''' </summary>
    Private WithEvents fFoco As CapaUtil.zClsFoco

    Dim objStream As StreamReader
    Dim m_Encoding As Encoding
End Class
