' Declares a form class that adds no members here, inheriting everything shown from zFormBase.
Imports CapaDatos
Imports System.Xml.Serialization
Imports CapaUtil

Public Class SecondScreenConfigForm

    Inherits zFormBase

End Class
