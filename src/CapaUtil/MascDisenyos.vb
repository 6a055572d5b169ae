''' <summary>
''' Holds one design entry: the design mask, the CDS mask, the grouping name and the admitted suffix
''' length. All four are fixed at construction and exposed read-only. The shorter constructors chain
''' to the four-argument one and fill the missing roles from the first string.
''' </summary>
Public Class MascDisenyos
    Private _MascCDS As String
    Private _MascDis As String
    Private _Agrupacion As String
    Private _TamanyoDelSufijoAdmitido As Integer

    Sub New(maskDis As String, maskCDS As String, agrupacion As String, tamanyoSufijoAdmitido As Integer)
        _MascDis = maskDis
        _MascCDS = maskCDS
        _Agrupacion = agrupacion
        _TamanyoDelSufijoAdmitido = tamanyoSufijoAdmitido
    End Sub

    ''' <summary>
    ''' Uses the first string as both design mask and grouping; for example ("ALBMAT", "ALBDRV", 3)
    ''' gives grouping ALBMAT.
    ''' </summary>
    Sub New(maskDisYAgrupacion As String, maskCDS As String, TamanyoSufijo As Integer)
        Me.New(maskDisYAgrupacion, maskCDS, maskDisYAgrupacion, TamanyoSufijo)
    End Sub

    Sub New(maskDisYAgrupacion As String, maskCDS As String)
        ' Same as the three-argument form, with the suffix length defaulting to 10.
        Me.New(maskDisYAgrupacion, maskCDS, maskDisYAgrupacion, 10)
    End Sub

    Sub New(maskCDSdisyAgrupacion As String, TamanyoSufijo As Integer)
        ' One name fills all three roles; for example ("FREDRV", 10) gives FREDRV as design mask,
        ' CDS mask and grouping.
        Me.New(maskCDSdisyAgrupacion, maskCDSdisyAgrupacion, maskCDSdisyAgrupacion, TamanyoSufijo)
    End Sub
    Public ReadOnly Property MascCDS As String
        Get
            Return _MascCDS
        End Get
    End Property

    Public ReadOnly Property MascDis As String
        Get
            Return _MascDis
        End Get
    End Property

    Public ReadOnly Property Agrupacion As String
        Get
            Return _Agrupacion
        End Get
    End Property
    ''' <summary>
    ''' Numero de carácteres que el cliente puede aportar en el segundo combo
    ''' de selección de diseños
    ''' </summary>
    Public ReadOnly Property TamanyoDelSufijoAdmitido As Integer
        Get
            Return _TamanyoDelSufijoAdmitido
        End Get
    End Property

End Class
