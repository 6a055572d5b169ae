' The class body here declares no fields, properties or methods.
Imports CapaUtil
Imports CapaDatos_Comunicaciones

Public Class ReceptionScheduleForm

End Class
