''' <summary>
''' Maintenance of one SEPA remittance (table Remesas_Cabecera_SEPA), read by number, with its
''' lines (Lin(1), Remesas_Lineas_SEPA).
''' </summary>
Public Class SepaBatchRecord
    Inherits CapaUtil.zMantenimiento

    ''' <summary>
    ''' Replaced by EnlaceTipadoCabecera each time the base class binds a header row.
    ''' </summary>
    Public Cabecera As CapaDatos_Gestion.DsRemesasSEPA.Remesas_Cabecera_SEPARow
    Public Linea As CapaDatos_Gestion.DsRemesasSEPA.Remesas_Lineas_SEPARow

    Public Sub New()
        MyBase.New(0)
        Dim Ds As New CapaDatos_Gestion.DsRemesasSEPA
        ' Keys are set before binding: a remittance by its number and a line by number and Linea,
        ' so a repeated line number within one remittance violates the key.
        Ds.Remesas_Cabecera_SEPA.PrimaryKey = {Ds.Remesas_Cabecera_SEPA.Num_RemesaColumn}
        Ds.Remesas_Lineas_SEPA.PrimaryKey = {Ds.Remesas_Lineas_SEPA.Num_RemesaColumn, Ds.Remesas_Lineas_SEPA.LineaColumn}
        EnlaceCabecera(Ds.Remesas_Cabecera_SEPA)
        EnlaceLineas(1, Ds.Remesas_Lineas_SEPA)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    Protected Overrides Sub EnlaceTipadoLineas(nTabla As Integer, ByRef dr As DataRow)
        ' Only table 1, the one bound in New, is typed here; any other number leaves Linea
        ' unchanged.
        If nTabla = 1 Then Linea = dr
    End Sub

End Class
