' Behaves as GetIsModuleEnabledCommand, but overrides sID so it answers under its own type name.
Imports CapaDatos
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut
Imports CapaUtil

Public Class AuxiliaryCommand
	Inherits GetIsModuleEnabledCommand

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

End Class
