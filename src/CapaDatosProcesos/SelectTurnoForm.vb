' Adds two boolean flags to this form, each kept in a private field and exposed through a
' read-write property that other code can set or read.
Imports CapaUtil.Utilidades

Partial Public Class SelectTurnoForm
    Inherits CapaUtil.FormBaseVisualConPie
#Region "Declaraciones"

    Dim datosleidos As Boolean
    Private m_SinCerrar As Boolean
    Private m_SinMovimientos As Boolean

#End Region

#Region "Propiedades"

    Public Property SinMovimientos() As Boolean
        Get
            Return m_SinMovimientos
        End Get
        Set(ByVal value As Boolean)
            m_SinMovimientos = value
        End Set
    End Property

    ''' <summary>
    ''' CajaSinCerrar is backed by m_SinCerrar, not by a field with a matching name.
    ''' </summary>
    Public Property CajaSinCerrar() As Boolean
        Get
            Return m_SinCerrar
        End Get
        Set(ByVal value As Boolean)
            m_SinCerrar = value
        End Set
    End Property


#End Region

End Class
