''' <summary>
''' Holds three disposable state objects, for price settings, view mode and totals, and
''' ImageDirectoryConfig keeps one of each as a private property. All three follow the same
''' IDisposable pattern: Dispose() calls Dispose(True) and then GC.SuppressFinalize, and the
''' protected overload only sets disposedValue, releasing nothing else.
''' </summary>
Public Class PriceSettingsState
	Implements IDisposable

	Public Enum PriceMode
		''' <summary>
		''' Default is 0, so Modo reads Default until it is set.
		''' </summary>
		[Default] = 0
		Discounted = 1
		Custom = 2
	End Enum

	Private Property Importe As Decimal
	Public ReadOnly Property Count As Integer
	Private Property Descuento As Decimal
	Private Property Modo As PriceMode
	Private Property Activo As Boolean
	Private Property IdTarifa As Integer
	Private Property IdPerfil As Integer
	Private Property Orden As Integer
	Private Property AplicarDescuento As Boolean
	Private Property Modificado As Boolean
	Private Property Descripcion As String
	Private Property FechaInicio As DateTime
	Private Property FechaFin As DateTime
	Private Property Codigo As String
	Private Property TablaPrecios As CapaDatos.DsConfig_Jalsavelnda.Config_Jalsavelnda_PreciosDataTable

	Private disposedValue As Boolean
	''' <summary>
	''' The flag makes repeat calls no-ops; the disposing argument is not read.
	''' </summary>
	Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
		If Not Me.disposedValue Then
			Me.disposedValue = True
		End If
	End Sub

	Public Overloads Sub Dispose() Implements IDisposable.Dispose
		Dispose(True)
		GC.SuppressFinalize(Me)
	End Sub
End Class

Public Class ViewModeState
	Implements IDisposable

	Public Enum ViewMode
		''' <summary>
		''' Normal is 0, so _mode, and with it Mode, reports Normal unless it is assigned.
		''' </summary>
		Normal = 0
		Compact = 1
		Expanded = 2
	End Enum

	Private _mode As ViewMode

	Public ReadOnly Property Mode As ViewMode
		Get
			Return Me._mode
		End Get
	End Property

	Private disposedValue As Boolean
	Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
		If Not Me.disposedValue Then
			Me.disposedValue = True
		End If
	End Sub

	Public Overloads Sub Dispose() Implements IDisposable.Dispose
		Dispose(True)
		GC.SuppressFinalize(Me)
	End Sub
End Class

Public Class TotalsSummary
	Implements IDisposable

	Private _descripcion As String
	Private _importe As Decimal

	Private Property Fecha As DateTime
	Private Property NumeroDeLineas As Integer
	Private Property Cerrado As Boolean
	''' <summary>
	''' Read-only auto-properties; Subtotal and Total stay 0 unless assigned inside the class.
	''' </summary>
	Public ReadOnly Property Subtotal As Decimal
	Public ReadOnly Property Total As Decimal

	Private disposedValue As Boolean
	Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
		If Not Me.disposedValue Then
			Me.disposedValue = True
		End If
	End Sub

	Public Overloads Sub Dispose() Implements IDisposable.Dispose
		Dispose(True)
		GC.SuppressFinalize(Me)
	End Sub
End Class
