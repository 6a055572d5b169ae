' Keeps private state for the form: a previous PLU value, a PLU lookup table, a position,
' line-or-key and key indexes, a chosen article row and four flags. Only the exit flag is public,
' through pSalirPermitido.
Imports CapaDatos
Imports CapaUtil

Public Class ScaleProfileForm

    Private PLU_Anterior As Decimal
    Private Tabla_PLUs_Buscadores As DataTable
    Private PosicionPLU As Integer
    Private Linea_O_Tecla As Integer
    Private Tecla As Integer
    Private ArticuloElegido As DsPerfilesArticulos.Articulos_PerfilRow
    ''' <summary>
    ''' Backing field for pSalirPermitido; it is False until the property is set.
    ''' </summary>
    Private SalirPermitido As Boolean
    Private CrearVentanaRForms As Boolean
    Private IncluirAlternativos As Boolean
    Private NoPermitirMasDeUnArticulo As Boolean

    ''' <summary>
    ''' Establece si se podrá salir del formulario pulsando la tecla Salir de ZContenedorPLUs
    ''' </summary>
    Public Property pSalirPermitido() As Boolean
        Get
            Return SalirPermitido
        End Get
        Set(ByVal Value As Boolean)
            SalirPermitido = Value
        End Set
    End Property

End Class
