Imports ControlFiscal_UserInterface
Imports CapaUtil
Imports PasarelasModel
Imports CapaDatos_Gestion

''' <summary>
''' Formulario de introducción de importe de entrada de deposito y cambio
''' </summary>
Partial Class DepositEntryForm
    ''' <summary>
    ''' IMporte que hay que introducir
    ''' </summary>
    Private lVerImporte, lVerImporteCam As Decimal
    ''' <summary>
    ''' Indica si es un cambio
    ''' </summary>
    Private EsUnCambio As Boolean
    ''' <summary>
    ''' Indica si ya se ha introducido el Importe, para salir
    ''' </summary>
    Private FinalizoImporte As Boolean

End Class
