/*
 * Request and reply for the requirement command: the request gives a NIF, an action, a date range
 * and current and new codes, and the reply reports sent and pending record counts.
 */
using System;

namespace VellaLio.Taxes.SharedRenverelNet.DTOs
{
    public class CmdRequerimiento_IN
    {
        public string NIF;
        public AccionRequerimiento Accion;    
        public DateTime FechaInicial;
        public DateTime FechaFinal;    
        public string CodigoRequerimiento;    
        public string NuevoCodigo;
    }
    
    public class CmdRequerimiento_OUT
    {
        public int RegistrosEnviados;
        public int RegistrosPendientes;

        public string ErrorCodigo = "";
        public string ErrorDescripcion = "";
    }
}
