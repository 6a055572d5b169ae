''' <summary>
''' Groups the shared types for paged function menus. A PageCollection keeps its pages in a
''' dictionary keyed by integer. Each Page holds two separate lists of PageItem, and each PageItem
''' pairs a FunctionCode with a text. FunctionCode numbers Function1 to Function26 as 1 to 26, so no
''' member has the value 0.
''' </summary>
Public Module HermesShared

    Public Class PageCollection
        Private mPaginas As Dictionary(Of Integer, Page)


        Public Class Page

            Private mFirstItems, mSecondItems As List(Of PageItem)


        End Class

        Public Class PageItem

            Private mFuncion As FunctionCode
            Private mTexto As String
        End Class

    End Class

    Public Enum FunctionCode As Integer
        Function1 = 1
        Function2 = 2
        Function3 = 3
        Function4 = 4
        Function5 = 5
        Function6 = 6
        Function7 = 7
        Function8 = 8
        Function9 = 9
        Function10 = 10
        Function11 = 11
        Function12 = 12
        Function13 = 13
        Function14 = 14
        Function15 = 15
        Function16 = 16
        Function17 = 17
        Function18 = 18
        Function19 = 19
        Function20 = 20
        Function21 = 21
        Function22 = 22
        Function23 = 23
        Function24 = 24
        Function25 = 25
        Function26 = 26
    End Enum

End Module
