''' <summary>
''' The application's global switches that screens import (ColorSettingsForm). Which document
''' flows the installation runs (delivery note to delivery note, delivery note to invoice) is
''' installation data that no file of this program holds, so both stay off.
''' </summary>
Public Module ConstantesVGApp

    Public ReadOnly gAlbOAlb As Boolean = False
    Public ReadOnly gAlbAFac As Boolean = False
    ' A new payment form's early-payment discount: off, as no file holds the installation's.
    Public ReadOnly gDtoProntoPago As Boolean = False
    Public ReadOnly gImportePP As Decimal = 0

End Module
