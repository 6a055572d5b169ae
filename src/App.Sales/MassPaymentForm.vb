' Declares a form class that keeps its state in private fields: several Decimal values, a Date, an
' Integer and a DataTable.
Option Strict On
Option Explicit On

Imports CapaDatos
Imports CapaUtil
Imports System.Data.SqlClient
Imports CapaRecursos

Public Class MassPaymentForm

    Private VerIdMesa As Decimal
    Private VerIdMesero As Decimal
    ''' <summary>
    ''' Being a reference type, this field is Nothing until something assigns it.
    ''' </summary>
    Private VtrDtDocumentos As DataTable
    Private VverIdSalon As Decimal
    Private VtrIdEmpresa As Decimal
    Private VtrFecha As Date
    Private VerTurno As Integer
    Private VtrIdFpCobroTemp As Decimal
End Class
