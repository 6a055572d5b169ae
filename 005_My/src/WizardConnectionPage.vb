Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaUtil
Imports FormsBasicos
Imports Newtonsoft.Json

''' <summary>
''' Wizard page whose controls come from the designer part; interval boxes take at most three typed
''' characters (up to 999 minutes) and start at 0, port at 9022.
''' </summary>
Public Class WizardConnectionPage
    Implements IControlHost
    ''' <summary>
    ''' Indica el texto del titulo del formulario
    ''' </summary>
    Private textoTitulo As String
    ''' <summary>
    ''' Objeto de comunicación de errores
    ''' </summary>
    Private logErrores As ILog
    ''' <summary>
    ''' Proceso</summary>
    Private proceso As String
    ''' <summary>
    ''' SubProceso</summary>
    Private subProceso As String
    ''' <summary>
    ''' General o Restaurante</summary>
    Private idGrupoEmpresa As Integer
    ''' <summary>
    '''Ruta de la carpeta donde se guardan los Ficheros AppSettings de las CentralConfig(si el consentrador de segurida no esta en la misma maquina que la Central cliente) </summary>
    Private RutaCarpetaTemp As String

End Class
