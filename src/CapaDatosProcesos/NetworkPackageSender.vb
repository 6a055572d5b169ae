' A PackageSenderBase subclass holding network credentials and a target Uri.
Imports System.Net

Partial Public Class NetworkPackageSender
    Inherits PackageSenderBase

    Private _credentials As NetworkCredential
    Private _address As Uri
End Class
