' The tables the handhelds are sent as XML: the sub-lines of an order (its levels among them),
' with the four values of a sub-line (ProtoSublineas: Id, Unidades, Descripcion, Submesa).
Partial Public Class DsAndroid
    Inherits DataSet

    Public Class sublineas_comandaDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("sublineas_comanda")
            Columns.Add("Id", GetType(Integer))
            Columns.Add("Unidades", GetType(String))
            Columns.Add("Descripcion", GetType(String))
            Columns.Add("Submesa", GetType(Integer))
        End Sub

        Public Function Addsublineas_comandaRow(ByVal Id As Integer, ByVal Unidades As String, ByVal Descripcion As String, ByVal Submesa As Integer) As DataRow
            Return Rows.Add(Id, Unidades, Descripcion, Submesa)
        End Function
    End Class

End Class
