''' <summary>
''' Lazily creates one SharedSettingsHolder and uses it to register the web link commands on a
''' CapaUtil.RenverelSocketServer. Callers read Settings to get the instance, then call AttachServer
''' for each server. The Writable flag controls whether the second group of commands is added.
''' SharedOptionsHolder always passes True, so its servers get both groups.
''' </summary>
Public Class SharedSettingsHolder

	''' <summary>
	''' As a Shared field, there is one per AppDomain, seen by every caller and thread.
	''' </summary>
	Private Shared instance As SharedSettingsHolder

	Public Shared ReadOnly Property Settings As SharedSettingsHolder
		Get
			' The first read creates the instance. Every later read returns that same object.
			If instance Is Nothing Then
				instance = New SharedSettingsHolder()
			End If
			Return instance
		End Get
	End Property

	''' <summary>
	''' Gives a socket server the web link commands: those that read always, those that write the
	''' data only when the settings are writable.
	''' </summary>
	Public Sub AttachServer(ByVal Server As CapaUtil.RenverelSocketServer, ByVal Writable As Boolean)
		' These 27 commands are added on every call, whatever Writable is.
		Server.AddCommand(New GetArticleCommand())
		Server.AddCommand(New GetDepartmentListCommand())
		Server.AddCommand(New GetStockCommand())
		Server.AddCommand(New IsItemInventoriableCommand())
		Server.AddCommand(New IsItemWebCommand())
		Server.AddCommand(New GetTenderListCommand())
		Server.AddCommand(New GetEmployeesCommand())
		Server.AddCommand(New ExportDetailedSalesCommand())
		Server.AddCommand(New GetIsModuleEnabledCommand())
		Server.AddCommand(New GetVersionCommand())
		Server.AddCommand(New GetItemPricesCommand())
		Server.AddCommand(New GetItemCostPricesCommand())
		Server.AddCommand(New GetStockListCommand())
		Server.AddCommand(New ServiceHealthCommand())
		Server.AddCommand(New GetItemsCostPricesCommand())
		Server.AddCommand(New GetTavListCommand())
		Server.AddCommand(New GetCountArticlesCommand())
		Server.AddCommand(New GetNextArticleCodeCommand())
		Server.AddCommand(New GetMaxiscreensListCommand())
		Server.AddCommand(New GetProfilesListCommand())
		Server.AddCommand(New GetProfilesListCreateArticleCommand())
		Server.AddCommand(New GetProfilesListModifyArticleCommand())
		Server.AddCommand(New GetArticleProfilesCommand())
		Server.AddCommand(New GetPosListCommand())
		Server.AddCommand(New ExportCustomersCommand())
		Server.AddCommand(New GetSupplementsProfilesCommand())
		Server.AddCommand(New GetPointsCommand())
		' With Writable False, the server gets only the 27 commands above. True adds these 11 as
		' well, for 38 in all.
		If Writable Then
			Server.AddCommand(New TransfersCommand())
			Server.AddCommand(New RegularizationsCommand())
			Server.AddCommand(New UpdateStockCommand())
			Server.AddCommand(New UpdateMassiveStockCommand())
			Server.AddCommand(New ImportAlternativeCodesCommand())
			Server.AddCommand(New CreateFamilyCommand())
			Server.AddCommand(New CreateSubfamilyCommand())
			Server.AddCommand(New AddPointsCommand())
			Server.AddCommand(New CreateDepartmentAndUpdateProfilesCommand())
			Server.AddCommand(New CreateCustomerCommand())
			Server.AddCommand(New ModifyArticleOfProfileCommand())
		End If
	End Sub
End Class
