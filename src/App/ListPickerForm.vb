' Form class whose only state is three private string arrays, declared without initial values.
Imports System.Net.WebSockets

Imports Newtonsoft.Json
Public Class ListPickerForm

    Private firstValues As String()
    Private secondValues As String()
    Private thirdValues As String()

End Class
