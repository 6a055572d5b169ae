' The back office's per-installation and module switches. No file holds them under any name: they
' come with the installation's licence, which no file holds, so each answers as CapaDatosProcesos's
' AppConfiguration edition checks do (off).

''' <summary>
''' The references module (a reference number on the collections).
''' </summary>
Public Class ReferenceSettingsRoot
    Public Class ReferenceOptions
        Public Shared ReadOnly ReferenceModuleEnabled As Boolean = False
        Public Shared ReadOnly MostrarReferencia As Boolean = False
    End Class
End Class

''' <summary>
''' The company's working modes.
''' </summary>
Public Class FormModeChecker
    ''' <summary>
    ''' A company that works with tax bases only (no equivalence surcharge).
    ''' </summary>
    Public Shared Function EsEmpresaSoloBases() As Boolean
        Return False
    End Function

    Public Shared Function IsPrimaryMode() As Boolean
        Return False
    End Function

    Public Shared Function IsSecondaryMode() As Boolean
        Return False
    End Function
End Class

''' <summary>
''' The series a kind of document is restricted to.
''' </summary>
Public Class SerieRequestSource
    Public Enum QuienPideSerie
        FacturasVenta = 1
    End Enum

    ''' <summary>
    ''' "" when the kind is restricted to no series (documents of every series are found).
    ''' </summary>
    Public Shared Function ObtenerSerie(ByVal Quien As QuienPideSerie) As String
        Return ""
    End Function
End Class

''' <summary>
''' Switches of the customers' screens for particular installations.
''' </summary>
Public Class Clientes
    Public Shared ReadOnly _NO_PROCESOS_VENTANAS_TRABAJO As Boolean = False
    Public Shared ReadOnly _IMPORTACIONES As Boolean = False
    Public Shared ReadOnly _TipoEstablecimientoPorDefecto As Boolean = False
End Class

''' <summary>
''' The installation the database belongs to.
''' </summary>
Public Class zGlobal
    Public Enum IDCliente
        ClientePais_ObneVan = 1
        ClientePelvaRel = 2
    End Enum

    ''' <summary>
    ''' 0: an installation of none of the listed customers.
    ''' </summary>
    Public Shared ReadOnly BaseDatosCliente As IDCliente = 0
End Class

''' <summary>
''' A user's rights on a screen.
''' </summary>
Public Class FormBase
    Public Enum EnumTipoPermiso
        Consultar = 1
        Modificar = 2
    End Enum

    ''' <summary>
    ''' Asks the program's access checker (CapaUtil) about a screen of that type.
    ''' </summary>
    Public Shared Function TengoPermiso(ByVal TipoForm As Type, ByVal Tipo As EnumTipoPermiso) As Boolean
        Using Frm As Form = CType(Activator.CreateInstance(TipoForm), Form)
            Return CapaUtil.zClsOpcionesMenuGeneral.TengoPermisoParaEntrarAlFormulario(Frm, False)
        End Using
    End Function
End Class
