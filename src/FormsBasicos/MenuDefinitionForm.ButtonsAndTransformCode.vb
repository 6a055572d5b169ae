' Adds eight button fields to the menu-definition form and a shared lookup that converts selected
' integer codes into negative values, with -1 for any code it does not list.
Imports CapaUtil

Partial Class MenuDefinitionForm
    Inherits CapaUtil.zFormBase

#Region "Código generado por el Diseñador de Windows Forms "
    Friend WithEvents PrimaryButton As TellaNoBotonSinFoco
    Friend WithEvents SecondaryButton As TellaNoBotonSinFoco
    Friend WithEvents ThirdButton As TellaNoBotonSinFoco
    Friend WithEvents FourthButton As TellaNoBotonSinFoco
    Friend WithEvents FifthButton As TellaNoBotonSinFoco
    Friend WithEvents SixthButton As TellaNoBotonSinFoco
    Friend WithEvents SeventhButton As TellaNoBotonSinFoco
    Friend WithEvents EighthButton As TellaNoBotonSinFoco
#End Region

    ''' <summary>
    ''' Twelve listed codes each map to a distinct negative value, none equal to -1. For example, 41
    ''' returns -58.
    ''' </summary>
    Friend Shared Function TransformCode(ByVal code As Integer) As Integer
        Select Case code
            Case 26 : Return -4
            Case 28 : Return -7
            Case 30 : Return -60
            Case 36 : Return -63
            Case 38 : Return -5
            Case 40 : Return -3
            Case 41 : Return -58
            Case 42 : Return -14
            Case 43 : Return -16
            Case 44 : Return -11
            Case 45 : Return -15
            Case 54 : Return -26
            ' Any unlisted code, such as 27, zero or a negative number, returns -1. Callers can
            ' therefore treat -1 as "no match".
            Case Else : Return -1
        End Select
    End Function

End Class
