' Members the typed DataSet's pieces lack (its generated code is not among the files):
' the row constructors the DataTable builds its rows with.
Partial Public Class DsCopiasProg

    Partial Public Class CPRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class CP_Horas_ViernesRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class CP_Horas_SabadoRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
