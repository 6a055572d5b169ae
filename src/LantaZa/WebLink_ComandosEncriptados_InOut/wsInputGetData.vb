Imports BrabeRo.WebLink_Enums

Namespace WebLink_ComandosEncriptados_InOut
    ''' <summary>
    ''' Command: GetData. Returns a data row
    ''' </summary>
    <Serializable>
    Public Class wsInputGetData
        ''' <summary>
        ''' Identifier of the table/code
        ''' </summary>
        Public PrimaryKey As IDictionary(Of String, String)

        ''' <summary>
        ''' Output structure type
        ''' </summary>
        Public Property DataStructure As LantaZa.WebLink_Enums.EnumTipoEstructuraDatos
    End Class

    ''' <summary>
    ''' Command: GetData. Returns a data row
    ''' </summary>
    <Serializable>
    Public Class wsOutputGetData
        Public ErrorMessage As String
        ''' <summary>
        ''' Starts empty, so a reply with no rows carries an empty list rather than Nothing.
        ''' </summary>
        Public FilasDeDatos As List(Of VM_DatosFila) = New List(Of VM_DatosFila)
    End Class

    ''' <summary>
    ''' Stores each data row
    ''' </summary>
    <Serializable>
    Public Class VM_DatosFila
        Public Valores As List(Of VM_DatosColumna) = New List(Of VM_DatosColumna)
    End Class

    ''' <summary>
    ''' Represents a value of each row of data
    ''' </summary>
    <Serializable>
    Public Class VM_DatosColumna
        ''' <summary>
        ''' Every value travels as a string paired with its column name, whatever the column's type.
        ''' </summary>
        Public Property NombreColumna As String
        Public Property Valor As String
    End Class
End Namespace
