' Declares a class with four private fields, one of them a StreamReader, and no methods.
Imports System.IO
Imports CapaDatos_Gestion

Public Class ShippingNotesTransferForm

    Dim NombreFichero As String
    Dim Destino As String
    Dim Lector As StreamReader
    Dim Salio As Boolean

End Class
