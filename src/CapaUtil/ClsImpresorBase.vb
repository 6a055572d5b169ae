' Base for zIImpresor implementations. It holds the continuous-paper flag and the error text, and
' turns the protected calls InicilizarImpresion and ImprimirPagina into the InicializarImpresion
' and ImprimirUnaPagina events that the document handles. Subclasses supply ImprimirDocumento and
' ImprimirElemento and decide when to make those calls.
Option Explicit On


Imports System.Drawing.Printing
Imports Perifericos
Public MustInherit Class ClsImpresorBase
    Implements zIImpresor


    Protected mEsPapelContinuo As Boolean = False
    Protected mCadenaError As String = ""
    MustOverride Sub ImprimirDocumento() Implements zIImpresor.ImprimirDocumento
    MustOverride Sub ImprimirElemento(ByVal Elemento As zIImpresionElementos) _
                                                                Implements zIImpresor.ImprimirElemento

    Event ImprimirUnaPagina() Implements zIImpresor.ImprimirUnaPagina
    Event InicializarImpresion() Implements zIImpresor.InicializarImpresion

    Public ReadOnly Property EsPapelContinuo() As Boolean Implements zIImpresor.EsPapelContinuo
        Get
            Return mEsPapelContinuo
        End Get
    End Property
    Public Overridable Sub EstablecerAlturaDocumento(Altura As Integer) Implements zIImpresor.EstablecerAlturaDocumento
        'Por defecto no hago nada, esta función la utilizan los papeles continuos
    End Sub

    ''' <summary>
    ''' By default there is never another page and any assigned value is discarded, so unless a
    ''' subclass overrides this, the document's loop over pages stops after one page.
    ''' </summary>
    Public Overridable Property HayMasPaginas() As Boolean Implements zIImpresor.HayMasPaginas
        Get
            Return False
        End Get
        Set(value As Boolean)

        End Set
    End Property

    Protected Sub ImprimirPagina() Implements zIImpresor.ImprimirPagina

        RaiseEvent ImprimirUnaPagina()
    End Sub
    Public Overridable Function ObtenerDocumentoAImprimir() As PrintDocument Implements zIImpresor.ObtenerDocumentoAImprimir
        'Por defecto no carga nada, solo las impresoras que utilicen nucleo de windows lo implementan
        Return Nothing
    End Function
    Protected Sub InicilizarImpresion() Implements zIImpresor.InicilizarImpresion
        RaiseEvent InicializarImpresion()
    End Sub

    Public Overridable ReadOnly Property ErrorCadena() As String Implements zIImpresor.ErrorCadena
        Get
            Return mCadenaError
        End Get
    End Property
    ''' <summary>
    ''' An error exists exactly when mCadenaError is non-empty, so a subclass that sets it must
    ''' clear it to reset the state for a new job.
    ''' </summary>
    Public Overridable ReadOnly Property ErrorExistente() As Boolean Implements zIImpresor.ErrorExistente
        Get
            Return Not String.IsNullOrEmpty(mCadenaError)
        End Get
    End Property

End Class
