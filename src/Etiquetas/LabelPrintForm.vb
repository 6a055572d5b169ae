' Instance state for the label print form: a Size, print options, and a DataTable with a
' DataColumn.
Partial Class LabelPrintForm

    Private focusHelper As CapaUtil.zClsFoco
    Private originalSize As Size
    Private printOptions As LabelPrintOptions
    Private labelTable As DataTable
    Private labelColumn As DataColumn

End Class
