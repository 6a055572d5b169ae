' Declares the LogoStripForm class, which has no members of its own.
Imports System.Windows.Forms

Public Class LogoStripForm

End Class
