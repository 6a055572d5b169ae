Imports System.IO

Public Class ImageDirectoryConfig
	''' <summary>
	''' Directori físic de les imatges dels idiomas per aquest lloc web
	''' </summary>
	Private UbicacioImatgesIdiomesFisica As DirectoryInfo
	''' <summary>
	''' Directori web de la imatge de la bandera
	''' </summary>
	Private Property UbicacioImatgeBanderaHttp As DirectoryInfo
	''' <summary>
	''' Directori web de la imatge de la bandera
	''' </summary>
	Public Const LanguageImagesPath As String = "/imagenes/idiomas"

	Private Const UbicacioImatgeBanderaHttpBotonTpv As String = "/imagenes"


	Private Property EstatVista As ViewModeState
	Private Property EstatPreus As PriceSettingsState
	Private Property Totals As TotalsSummary
	Private Property BotoneraPrincipal As BotoneraPrincipal

	''' <summary>
	''' Write-only: callers can set the physical folder but cannot read it back.
	''' </summary>
	Public WriteOnly Property ImageRootDirectory As DirectoryInfo
		Set(value As DirectoryInfo)
			Me.UbicacioImatgesIdiomesFisica = value
		End Set
	End Property

End Class

''' <summary>
''' The main button panel the image settings keep (a private property no code reads); no file gives its members.
''' </summary>
Public Class BotoneraPrincipal
End Class
