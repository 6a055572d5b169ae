' Classes written from their callers.

''' <summary>
''' Sums of base, VAT quota and RE quota of the lines added to one breakdown.
''' </summary>
Public Class InfoDesgloseIVA_Vector
    Public BaseImponible As Decimal
    Public CuotaIVA As Decimal
    Public CuotaRE As Decimal

    Public Sub AddLinea(Linea As FacturaDTO_Linea)
        BaseImponible += Linea.BaseImponible
        CuotaIVA += Linea.CuotaIVA
        CuotaRE += Linea.CuotaRE
    End Sub
End Class

''' <summary>
''' Not-subject lines carry a base only, as exempt lines do.
''' </summary>
Public Class InfoDesgloseIVA_NoSujeta
    Inherits InfoDesgloseIVA_Exenta
End Class

''' <summary>
''' An invoice that a new one replaces.
''' </summary>
<Serializable()>
Public Class InfoFraSustituida
    Public FechaHora As Date
    Public Serie As String = ""
    Public Numero As String = ""
End Class

''' <summary>
''' Income of one activity heading (epígrafe).
''' </summary>
<Serializable()>
Public Class InfoEpigrafe
    Public Property Epigrafe As String = Nothing
    Public Property ImporteIngreso As Decimal = 0
    Public Property ImporteIngresoIRPF As Decimal = 0
End Class

''' <summary>
''' A department's activity heading, from the configuration.
''' </summary>
<Serializable()>
<ProtoBuf.ProtoContract()>
Public Class InfoConfiguracionEPIGRAFES
    <ProtoBuf.ProtoMember(1)>
    Public Property CodigoDept As Decimal
    <ProtoBuf.ProtoMember(2)>
    Public Property Epigrafe As String
End Class
