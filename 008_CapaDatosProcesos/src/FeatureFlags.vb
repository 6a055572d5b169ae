Public Class FeatureFlags

    Private _resultado As Boolean

    ''' <summary>
    ''' Read-only auto property, so only a constructor here can assign it.
    ''' </summary>
    Public ReadOnly Property IsEnabled As Boolean

#Region " Licencia de la instalación "
    ' Edition and module checks of the back-office screens. Like AppConfiguration's, they come with
    ' the installation's licence, which no file of this program holds or reads: without a licence
    ' every one answers False.

    ''' <summary>
    ''' The seven edition groups of report options (EditorCheckForm): each group's boxes are offered
    ''' and ticked by default only when its edition is licensed.
    ''' </summary>
    Public Shared Function IsGroup1Enabled() As Boolean
        Return False
    End Function

    Public Shared Function IsGroup2Enabled() As Boolean
        Return False
    End Function

    Public Shared Function IsGroup3Enabled() As Boolean
        Return False
    End Function

    Public Shared Function IsGroup4Enabled() As Boolean
        Return False
    End Function

    Public Shared Function IsGroup5Enabled() As Boolean
        Return False
    End Function

    Public Shared Function IsGroup6Enabled() As Boolean
        Return False
    End Function

    Public Shared Function IsGroup7Enabled() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Point-of-sale order numbering module (the counters screen shows every series row).
    ''' </summary>
    Public Shared Function zgf_ModTPV_NumOrd() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Invoicing of delivery notes.
    ''' </summary>
    Public Shared Function DeliveryNoteInvoicingEnabled() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Order-numbered data entry (the counters screen hides the ticket rows).
    ''' </summary>
    Public Shared Function DatNumOrd() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compact sales data entry (the counters screen hides the bar ticket row).
    ''' </summary>
    Public Shared Function DatVtaCompact() As Boolean
        Return False
    End Function
#End Region

End Class
