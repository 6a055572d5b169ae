' Declares the class with empty includes, attributes, properties and methods regions.
Imports CapaDatos
Imports CapaUtil

Public Class StreetMaintenanceForm
#Region " Includes "

#End Region

#Region " Atributos "

#End Region

#Region " Propiedades "

#End Region

#Region " Métodos "

#End Region

End Class
