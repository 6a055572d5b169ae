' Imports CapaDatos and declares a public class whose four regions hold no members.
Imports CapaDatos

Public Class ImportCostsForm
#Region "Declaraciones"

#End Region

#Region "Eventos Formulario"

#End Region

#Region "Funciones Formulario"

#End Region

#Region "Validaciones Formulario"

#End Region

End Class
