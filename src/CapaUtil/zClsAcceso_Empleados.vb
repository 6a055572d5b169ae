''' <summary>
''' Records one employee access as a new Acceso_Empleados row, built in a fresh typed table and
''' saved through zTableAdapter.Update. The result is the adapter's error text, or an empty string
''' when it reports none; tipo_doc lists the document type codes.
''' </summary>
Public Class zClsAcceso_Empleados
    Public Function grabar_acceso(codigo As Decimal, nombre As String, fecha As Date, cod_cliente As Decimal, tipo As Integer) As String
        Dim cAdat As New zTableAdapter

        Dim dAcceso As New DsAcceso_Empleados.Acceso_EmpleadosDataTable
        Dim nAcceso As DsAcceso_Empleados.Acceso_EmpleadosRow

        nAcceso = dAcceso.NewAcceso_EmpleadosRow
        nAcceso.Cod_Empleado = codigo
        nAcceso.Nombre = nombre
        nAcceso.Fecha = fecha
        nAcceso.Cod_Cliente = cod_cliente
        nAcceso.Tipo_Doc = tipo
        dAcceso.AddAcceso_EmpleadosRow(nAcceso)
        cAdat.Update(dAcceso, "*", "Acceso_Empleados")
        If cAdat.ErrorDescripcion <> "" Then
            Return cAdat.ErrorDescripcion
        End If
        Return ""
    End Function

    Public Enum tipo_doc
        Ficha_Salud = 1
        DocumentoRTF = 2
    End Enum
End Class
