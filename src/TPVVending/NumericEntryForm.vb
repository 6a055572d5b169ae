Partial Public Class NumericEntryForm
    Const LONG_MAXIMA_ENTERO_CALCULADORA As Integer = 28

    ''' <summary>
    ''' Indicador de la fuente del cambio del objeto: Locales o Externas: Incremento o Nuevos objetos.
    ''' </summary>
    ''' <remarks></remarks>
    Dim IsCambiandoInternamenteObjetos As Boolean


    ''' <summary>
    ''' Indica si al pulsar OK se dio el OK o se cerro la ventana sin querer.
    ''' </summary>
    ''' <remarks></remarks>
    Dim _IsOK As Boolean
    ''' <summary>
    ''' Exposes the private _IsOK flag under another name; as a Boolean field it starts False until
    ''' this form sets it.
    ''' </summary>
    Public ReadOnly Property IsReady As Boolean
        Get
            Return _IsOK
        End Get
    End Property

    Dim IsTeclaPulsada As Boolean
    Dim _TimeOut As Integer
    Dim IsForceClose As Boolean

End Class
