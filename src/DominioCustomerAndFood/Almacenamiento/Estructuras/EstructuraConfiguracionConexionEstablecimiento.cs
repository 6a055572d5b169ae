/*
 * Serializable holder for an establishment's connection settings. Conexion is not created and
 * starts null.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Establecimiento;
using System;

namespace DominioCustomerAndFood.Almacenamiento.Estructuras
{
    [Serializable()]
    public class EstructuraConfiguracionConexionEstablecimiento
    {
        public DatosConfiguracionConexionEstablecimiento Conexion { get; set; }
    }
}
