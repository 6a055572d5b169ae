Imports System.Data.SqlClient

''' <summary>
''' The rights of the user that the passwords screen (CheckedItemsForm) is processing: its
''' PassWords row. ProcessUser(code) reads that user's row (a new one when the user has none) into
''' CurrentUser, the screen reads and sets the rights on it, and ProcessUser(False) writes it back.
''' </summary>
Public NotInheritable Class AccessRights

    Private Shared ReadOnly Datos As New CapaDatos.DsPassWords

    Public Shared CurrentUser As CapaDatos.DsPassWords.PassWordsRow

    Public Shared Sub ProcessUser(ByVal Usuario As String)
        Dim Params As New List(Of SqlParameter)
        Params.Add(New SqlParameter("@Usuario", CDec(Usuario)))
        Call New CapaUtil.zTableAdapter().FillConParametros(Datos.PassWords, "*", "PassWords", "Usuario = @Usuario", Params)
        CurrentUser = Datos.PassWords.FindByUsuario(CDec(Usuario))
        If CurrentUser Is Nothing Then
            ' A user with no row yet starts with no password and every right off.
            CurrentUser = Datos.PassWords.NewPassWordsRow()
            CurrentUser.Usuario = CDec(Usuario)
            CurrentUser.PassWord = ""
            For Each Columna As DataColumn In Datos.PassWords.Columns
                If Columna.DataType Is GetType(Boolean) Then CurrentUser(Columna) = False
            Next
            Datos.PassWords.AddPassWordsRow(CurrentUser)
        End If
    End Sub

    ''' <summary>
    ''' False writes CurrentUser back; True reads it again, dropping what was set on it.
    ''' </summary>
    Public Shared Sub ProcessUser(ByVal Leer As Boolean)
        If Leer Then
            ProcessUser(CurrentUser.Usuario.ToString())
        Else
            Call New CapaUtil.zTableAdapter().Update(Datos.PassWords)
        End If
    End Sub

End Class
