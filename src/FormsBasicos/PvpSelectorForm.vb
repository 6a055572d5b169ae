' Form state exposing the selected integer and a confirmation flag as public fields.
Imports System.Data.SqlClient

Public Class PvpSelectorForm

    Public SelectedPvp As Integer
    Public IsConfirmed As Boolean

End Class
