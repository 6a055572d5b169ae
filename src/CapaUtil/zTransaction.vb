' A disposable transaction contract: Complete, Rollback, the SqlTransaction tied to a given
' SqlConnection, a primary transaction, a started flag and ThreadID.
Imports System.Data.Common
Imports System.Data.SqlClient
Public Interface zTransaction
    Inherits IDisposable
    Sub Complete()
    Sub Rollback()
    Function TransaccionDeLaConexion(Conex As SqlConnection) As SqlTransaction
    Function TransaccionPrimaria() As zTransactionPrimaria
    Property TransaccionIniciada() As Boolean
    Function ThreadID() As Integer
End Interface
