' Declares two private fields on the partial AppConversionForm class: a component container and a
' selected path string.
Imports CapaDatos.Utilidades_datos
Imports CapaDatos
Imports CapaUtil.Utilidades
Imports CapaUtil
Imports CapaDatos_Stocks.Utilidades_Stocks
Imports CapaDatos_Gestion.Util_Datos_Gestion
Imports CapaDatos_Gestion.TratamientoFicheros
Imports Perifericos_Tratamientos

Partial Public Class AppConversionForm
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Starts as Nothing until assigned, so any code reading it must handle the unset case.
    ''' </summary>
    Private selectedPath As String

End Class
