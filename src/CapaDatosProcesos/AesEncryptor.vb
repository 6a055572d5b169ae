' Keeps what an encryptor works with: JSON settings, a text encoding, terminator bytes, a key and
' an on/off flag.
Imports System.Text

Public Class AesEncryptor

    Private ReadOnly _settings As JsonSettingsHolder
    Private ReadOnly _useEncryption As Boolean
    Private ReadOnly _encoding As Encoding
    Private ReadOnly _terminator As Byte()
    Private ReadOnly _key As Byte()

End Class
