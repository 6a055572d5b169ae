Partial Public Class PresenceControlReasonForm
	Inherits CapaUtil.zFormBase

End Class
