''' <summary>
''' Name prefixes for VF chaining entries and chaining tax events.
''' </summary>
Public Class VfChainingConstants

    Private Const ChainingPrefix As String = "VF_Chaining_"
    Private Const ChainingTaxEventPrefix As String = "VF_ChainingTaxEvent_"

End Class
