' Declares a class holding one private Boolean field, with no methods.
Imports CapaDatos
Imports System.Data.SqlClient
Imports FormsBackOffice

Public Class RoomChargeTransferForm
    Private stateFlag As Boolean

#Region "Metodos"
#Region "Inicio Form"

#End Region
#End Region

End Class
