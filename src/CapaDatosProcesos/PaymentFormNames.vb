Imports CapaUtil
Imports CapaUtil.ModTiposTpv

''' <summary>
''' Maintenance of the payment forms (FormasDePago): Datos is the typed view of the current header
''' row once the base class has bound it. The shared functions look a payment form up by its code.
''' </summary>
Public Class PaymentFormNames
    Inherits CapaUtil.zMantenimiento

    Public Datos As CapaDatos.DsFormasDePago.FormasDePagoRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsFormasDePago.FormasDePagoDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Datos = dr
    End Sub

    ''' <summary>
    ''' The payment form of a code; Nothing when there is none.
    ''' </summary>
    Public Shared Function ObtenerFormaPago(ByVal Codigo As Decimal) As CapaDatos.DsFormasDePago.FormasDePagoRow
        Dim Formas As New CapaDatos.DsFormasDePago.FormasDePagoDataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Formas, "*", "FormasDePago", "Codigo = @Codigo", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}, "", True)
        End Using
        If Formas.Rows.Count = 0 Then Return Nothing
        Return Formas(0)
    End Function

    ''' <summary>
    ''' The description of a payment form; an empty string when the code is not there.
    ''' </summary>
    Public Shared Function FindPaymentMethod(ByVal Codigo As Decimal) As String
        Dim Forma As CapaDatos.DsFormasDePago.FormasDePagoRow = ObtenerFormaPago(Codigo)
        If Forma Is Nothing OrElse Forma.IsNull("Descripcion") Then Return ""
        Return Forma.Descripcion
    End Function

    ''' <summary>
    ''' The special kind (Tipo_FP) of a payment form; SinEspecificar when the code or its kind is
    ''' not there.
    ''' </summary>
    Public Shared Function TipoDeFormaPagoEspecial(ByVal Codigo As Decimal) As TiposFPEspeciales
        Dim Forma As CapaDatos.DsFormasDePago.FormasDePagoRow = ObtenerFormaPago(Codigo)
        If Forma Is Nothing OrElse Forma.IsNull("Tipo_FP") OrElse Forma.Tipo_FP = 0 Then Return TiposFPEspeciales.SinEspecificar
        Return CType(CShort(Forma.Tipo_FP), TiposFPEspeciales)
    End Function

    Public Shared Function PaymentFormExists(ByVal Codigo As Decimal) As Boolean
        Return ObtenerFormaPago(Codigo) IsNot Nothing
    End Function

End Class
