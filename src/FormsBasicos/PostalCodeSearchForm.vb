' Exposes the location picked on this form through a read-only property, and keeps a DsPoblaciones
' populations table as private form state.
Imports CapaRecursos
Imports CapaDatos.NucleoBase
Imports CapaDatos
Imports CapaUtil.ComprobacionCampo
Imports CapaDatosRecursos
Imports CapaDatosProcesos
Imports System.Data.SqlClient
Imports CapaDatos_Stocks

Partial Public Class PostalCodeSearchForm
	Inherits CapaUtil.FormBaseVisualConPie

#Region "Declaraciones"
	''' <summary>
	''' Plain holder for a postal code with its Poblacion and Provincia strings; each property is
	''' settable and starts as Nothing.
	''' </summary>
	Public Class LocationInfo
		Public Property PostalCode As String
		Public Property Poblacion As String
		Public Property Provincia As String
	End Class

	Private _populations As CapaDatos.DsPoblaciones.PoblacionesDataTable
	Private _selectedLocation As PostalCodeSearchForm.LocationInfo
#End Region

#Region "Propiedades"

	''' <summary>
	''' Returns Nothing until _selectedLocation is assigned, so callers must check before reading
	''' its fields.
	''' </summary>
	Public ReadOnly Property SelectedLocation As PostalCodeSearchForm.LocationInfo
		Get
			Return _selectedLocation

		End Get
	End Property

#End Region


End Class
