' Form state keeping four private integers and a private confirmation flag.
Imports System.Data.SqlClient

Public Class CopyTerminalForm

    Private _value1 As Integer
    Private _value2 As Integer
    Private _value3 As Integer
    Private _value4 As Integer
    Private _confirmed As Boolean

End Class
