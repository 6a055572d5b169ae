Imports System.Data.SqlClient
Imports CapaDatosProcesos
Imports CapaUtil

Partial Public Class TemporaryUnlockForm
    Inherits TouchKeyboardForm
#Region "Declaraciones Generales"

#End Region

End Class
