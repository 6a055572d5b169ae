''' <summary>
''' Maintenance of the tax rates (table Iva): one row per tax code with its percentage and its
''' equivalence surcharge, and the shared lookups the sales and import processes make on it.
''' </summary>
Public Class TaxCalculator
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos.DsIva.IvaRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsIva.IvaDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    Private Shared Function LeerTabla() As CapaDatos.DsIva.IvaDataTable
        Dim fIvas As New CapaDatos.DsIva.IvaDataTable
        Dim ftba_iva As New CapaUtil.zTableAdapter
        ftba_iva.Fill(fIvas, "*", "Iva", "", "Codigo", True, True)
        Return fIvas
    End Function

    ''' <summary>
    ''' Percentage and surcharge of a tax code. Both are 0 when the code does not exist.
    ''' </summary>
    Public Shared Sub ObtenerPorcentajes(ByVal pCodigo As Decimal, ByRef pPorcentaje As Decimal, ByRef pRecargo As Decimal)
        pPorcentaje = 0
        pRecargo = 0
        Dim fIva As CapaDatos.DsIva.IvaRow = LeerTabla().FindByCodigo(pCodigo)
        If fIva Is Nothing Then Exit Sub
        If Not fIva.IsIvaNull() Then pPorcentaje = fIva.Iva
        If Not fIva.IsRecargoNull() Then pRecargo = fIva.Recargo
    End Sub

    ''' <summary>
    ''' Percentage of a tax code, 0 when the code does not exist.
    ''' </summary>
    Public Shared Function Obtener_Porcentaje_TAV(ByVal pCodigo As Decimal) As Decimal
        Dim fPorcentaje As Decimal
        ObtenerPorcentajes(pCodigo, fPorcentaje, 0D)
        Return fPorcentaje
    End Function

    ''' <summary>
    ''' A percentage is accepted when some tax code has it.
    ''' </summary>
    Public Shared Function EsPorcentajeIvaValido(ByVal pPorcentaje As Decimal) As Boolean
        For Each fIva As CapaDatos.DsIva.IvaRow In LeerTabla().Select()
            If Not fIva.IsIvaNull() AndAlso fIva.Iva = pPorcentaje Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' The general rate is the highest one; on a tie the lowest code wins. 0 when there are none.
    ''' </summary>
    Public Shared Function GetCodigoIvaGeneral() As Decimal
        Dim fCodigo As Decimal = 0
        Dim fMayor As Decimal = -1
        For Each fIva As CapaDatos.DsIva.IvaRow In LeerTabla().Select()
            If Not fIva.IsIvaNull() AndAlso fIva.Iva > fMayor Then
                fMayor = fIva.Iva
                fCodigo = fIva.Codigo
            End If
        Next
        Return fCodigo
    End Function

End Class
