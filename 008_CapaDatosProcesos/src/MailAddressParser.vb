Public Class MailAddressParser
  ''' <summary>
  ''' ReadOnly fixes the SmtpClient reference; its settings remain changeable.
  ''' </summary>
  Public ReadOnly Cliente As System.Net.Mail.SmtpClient
  Private _remitente As String
  Private _nombreRemitente As String

End Class
