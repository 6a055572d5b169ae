''' <summary>
''' The DataSet App.MainMenu's ZalleroTestForm drops on its form and only names (DataSetName,
''' SchemaSerializationMode); no file fills or reads it.
''' </summary>
Public Class DsSol
    Inherits Global.System.Data.DataSet
End Class
