Public Class PasswordControlForm

#Region "Variables"
    ''' <summary>
    ''' Each access table is a two-dimensional Boolean array declared without bounds, so it stays
    ''' Nothing until ReDim or an assignment sizes it.
    ''' </summary>
    Dim generalAccess(,) As Boolean
    Dim filesAccess(,) As Boolean
    Dim utilitiesAccess(,) As Boolean
    Dim tpvConfigAccess(,) As Boolean
    Dim optionKeys(,) As String
    ''' <summary>
    ''' With no initializers, this starts at zero and currentPassword at Nothing.
    ''' </summary>
    Dim currentUser As Integer
    Dim currentPassword As String
#End Region
#Region "Propiedades"
#End Region
#Region "Metodos Heredados"
#End Region
#Region "Constructor"
#End Region
#Region "Metodos Privados"
#End Region
#Region "Metodos Públicos"
#End Region
#Region "Metodos Protegidos"
#End Region
#Region "Metodos Compartidos"
#End Region
#Region "Eventos"
#End Region
#Region "Comandos"
#End Region
End Class
