' Declares the form class with private fields only, each starting as Nothing or False until
' assigned.
Imports CapaUtil
Imports CapaDatos
Imports CapaRecursos
Imports CapaDatosProcesos
Imports CapaDatos_Gestion
Imports CapaDatos_Comunicaciones

Public Class ContaplusRemittanceTransferForm
    Dim _TextoTitulo As String
    Dim Alias_Conexion As String

    'Variables Comunes
    Dim Continuar As Boolean

    ''' <summary>
    ''' Nothing until an array is assigned, so indexing it earlier throws.
    ''' </summary>
    Dim VariablesSalida As String()
    Dim Path_Fichero_Salida As String
    Dim Path_Carpeta As String
    Dim Nombre_Fichero As String

End Class
