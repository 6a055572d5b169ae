''' <summary>
''' Extends CapaUtil.FactoryServiciosExternos and hands out its shared _instance field through the
''' read-only Instance property.
''' </summary>
Public Class ExternalServicesFactory
	Inherits CapaUtil.FactoryServiciosExternos
	Private Shared _instance As ExternalServicesFactory

	Public Shared ReadOnly Property Instance As ExternalServicesFactory
		Get
			Return ExternalServicesFactory._instance
		End Get
	End Property

End Class
