Imports System.Data.SqlClient
Imports System.ServiceModel
Imports VellaLio.Taxes.Shared
Imports BrabeRo
Imports CapaDatos
Imports CapaDatos.IOComunicaciones
Imports CapaDatosProcesos.Customer_Shared
Imports CapaDatosProcesos.GestorDatosProcesos
Imports CapaDatosProcesos.GirNET
Imports CapaDatosProcesos.InterfacesComanda
Imports CapaDatosProcesos.Tpv.RecursosHumanos
Imports CapaDatosProcesos.Tpv.tpvWeb
Imports CapaDatosProcesos.Varios
Imports CapaRecursos
Imports CapaUtil
Imports ControlFiscal
Imports ControlFiscal.BdpFiscal

#Region " Declaraciones y Propiedades "

#End Region
