' Defines a form class that holds four private string fields.
Imports System.Data.SqlClient
Imports CapaDatos

Public Class CashDrawerConfigForm
    Private storedText1 As String
    Private storedText2 As String

    Private storedText3 As String
    Private storedText4 As String

End Class
