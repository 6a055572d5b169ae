'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsCopiasProg"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsCopiasProg
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CPDataTable
        Inherits Global.System.Data.TypedTableBase(Of CPRow)
        
        Friend Shared Function MapCode(ByVal value As Integer) As Integer
            Select Case value
                Case 49
                    Return -31
                Case 56
                    Return -30
                Case 58
                    Return -19
                Case 59
                    Return -15
                Case 60
                    Return -113
                Case 62
                    Return -127
                Case 63
                    Return -124
                Case 66
                    Return -28
                Case 69
                    Return -128
                Case 70
                    Return -122
                Case 72
                    Return -120
                Case Else
                    Return -1
            End Select
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CPRow
        Inherits Global.System.Data.DataRow
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CP_Horas_ViernesRow
        Inherits Global.System.Data.DataRow
        
        Friend Shared Function MapCode(ByVal value As Integer) As Integer
            Select Case value
                Case 65
                    Return -121
                Case 67
                    Return -125
                Case 68
                    Return -123
                Case 71
                    Return -14
                Case 74
                    Return -106
                Case 77
                    Return -24
                Case 78
                    Return -13
                Case 79
                    Return -23
                Case 80
                    Return -126
                Case 81
                    Return -26
                Case Else
                    Return -1
            End Select
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CP_Horas_SabadoRow
        Inherits Global.System.Data.DataRow
        
        Friend Shared Function MapCode(ByVal value As Integer) As Integer
            Select Case value
                Case 73
                    Return -29
                Case 90
                    Return -103
                Case 92
                    Return -111
                Case Else
                    Return -1
            End Select
        End Function
        
    End Class
    
End Class
