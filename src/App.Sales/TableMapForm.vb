' Declares state for this partial form class: a Decimal identifier, a fixed interval constant and
' one shared instance reference.
Imports System.Windows.Forms
Imports CapaDatos.dsTPV
Imports CapaDatos.dsTPVTableAdapters
Imports System.Data.SqlClient
Imports ServidorJalsavelnda
Imports CapaDatos
Imports CapaUtil.Traductor

Imports CapaUtil
Imports FormsBasicos

Partial Public Class TableMapForm
    Private ticketCategoryId As Decimal
    Private Const RefreshInterval As Integer = 30000
    ''' <summary>
    ''' Shared, so all TableMapForm objects see this one reference.
    ''' </summary>
    Private Shared instance As TableMapForm

End Class
