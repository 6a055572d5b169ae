Imports DominioCustomerAndFood.Almacenamiento.Entidades.Establecimiento
Imports DominioCustomerAndFood.Almacenamiento.Estructuras

''' <summary>
''' Converts the venue connection data from the point-of-sale structure to the cloud structure,
''' field by field.
''' </summary>
Public Class FactoryDatosConexionEstablecimiento_VB
    ''' <summary>
    ''' Requires datosTpv and its DatosConexion to be set: both are dereferenced with no Nothing
    ''' check, so a missing one raises NullReferenceException instead of returning an empty
    ''' structure.
    ''' </summary>
    Friend Function FromEstructuraConfiguracionConexionEstablecimiento_VB(datosTpv As EstructuraConfiguracionConexionEstablecimiento_VB) As EstructuraConfiguracionConexionEstablecimiento
        ' Only Conexion is filled in the result; the six connection fields, credentials included,
        ' pass over unchanged and without validation.
        Return New EstructuraConfiguracionConexionEstablecimiento With {
            .Conexion = New DatosConfiguracionConexionEstablecimiento With {
                .IpDns = datosTpv.DatosConexion.IpDns,
                .Puerto = datosTpv.DatosConexion.Puerto,
                .Usuario = datosTpv.DatosConexion.Usuario,
                .Password = datosTpv.DatosConexion.Password,
                .EmpleadoID = datosTpv.DatosConexion.EmpleadoID,
                .CodigoTerminal = datosTpv.DatosConexion.CodigoTerminal
            }
        }
    End Function
End Class
