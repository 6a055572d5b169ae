''' <summary>
''' What InvoiceCommandService did with an order: the invoice created (Correcto, with the document)
''' or the reason it was refused.
''' </summary>
Public Class InvoiceResult

    ''' <summary>
    ''' Each member has an explicit number and Correcto is 0, so every nonzero code is a refusal
    ''' reason; keep existing values when adding members.
    ''' </summary>
    Public Enum ResultCode
        Correcto = 0
        Comanda_Intermedia = 1
        Importe_Pagos_Menor_Total = 2
        Lotes = 3
        Error_Obteniendo_Configuracion_Empleado = 4
        FormaPago_No_Valida = 5
        Serie_No_Definida = 6
        Tipo_Documento_Pendiente_No_Permitido = 7
        SD_Sin_Cliente = 8
        SD_Sin_Direccion = 9
        SD_Sin_Repartidor = 10
        Demo_Limite_Superado = 11
        Comanda_Con_Total_Cero_y_Descuento = 12
        Mas_De_Cinco_IVAs = 13
        Serie_Configuracion_IVAs_Diferente = 14
        Serie_Destino_Erronea = 15
        Mas_De_Una_Serie_Destino = 16
        Configuracion_Fiscal_No_Valida = 17
        Error_Obteniendo_Numero_Documento = 18
        Error_Retrocediendo_Contador = 19
        Error_Creando_Documento = 20
        Identificador_Cliente_Incorrecto = 21
        Error_Finalizando_Documento = 22
    End Enum

    Public ReadOnly Code As ResultCode
    ''' <summary>
    ''' Only the document constructor sets this. The code-only constructor leaves it Nothing, even
    ''' when it is given Correcto.
    ''' </summary>
    Public ReadOnly Document As DocumentoVenta

    Public Sub New(ByVal Codigo As ResultCode)
        Code = Codigo
    End Sub

    ''' <summary>
    ''' This constructor sets Correcto itself, so a result that carries a document always reports
    ''' success.
    ''' </summary>
    Public Sub New(ByVal Documento As DocumentoVenta)
        Code = ResultCode.Correcto
        Document = Documento
    End Sub
End Class
