Public Class MailAddressParser
  ''' <summary>
  ''' ReadOnly fixes the SmtpClient reference; its settings remain changeable.
  ''' </summary>
  Public ReadOnly Cliente As System.Net.Mail.SmtpClient
  Private _remitente As String
  Private _nombreRemitente As String

  ''' <summary>
  ''' The addresses written in a customer's e-mail text, separated by semicolons or commas;
  ''' entries that are not valid addresses are skipped, so the collection may be empty.
  ''' </summary>
  Public Shared Function Parse(ByVal Texto As String) As System.Net.Mail.MailAddressCollection
    Dim Direcciones As New System.Net.Mail.MailAddressCollection
    For Each Direccion As String In Texto.Split({";"c, ","c}, StringSplitOptions.RemoveEmptyEntries)
      Try
        Direcciones.Add(New System.Net.Mail.MailAddress(Direccion.Trim))
      Catch ex As FormatException
      End Try
    Next
    Return Direcciones
  End Function

End Class
