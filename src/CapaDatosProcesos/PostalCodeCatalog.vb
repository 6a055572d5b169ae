' Holds fixed file locations for the postal code source data and the type for one postal code
' entry. The locations are a folder of population XML files, a single provinces XML file and a
' folder of encoded files. The entry type stores the postal code, town and province as strings.
Imports CapaDatos_Gestion
Imports System.Windows.Forms
Imports Infragistics.Win
Imports CapaDatos
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing.Printing
Imports Newtonsoft.Json

Public Class PostalCodeCatalog

#Region "Codigos postales Lice"

    ''' <summary>
    ''' Rutas 
    ''' </summary>
    ''' <remarks></remarks>
    Public Const PopulationsXmlFolder = "D:\Mireto-Net-Documentacion\ProgramacionBDP-NET\Codigos Postales Lice\XML poblaciones"
    ''' <summary>
    ''' The paths are absolute, so the code only finds these files on a machine with that exact
    ''' drive and folder layout.
    ''' </summary>
    Public Const ProvincesXmlFile = "D:\Mireto-Net-Documentacion\ProgramacionBDP-NET\Codigos Postales Lice\XML provincias\Provincias.xml"
    Public Const EncodedFilesFolder = "D:\Mireto-Net-Documentacion\ProgramacionBDP-NET\Codigos Postales Lice\Ficheros ENC"

    ''' <summary>
    ''' Shared ReadOnly fields can only be assigned in their declaration or in a Shared constructor.
    ''' </summary>
    Private Shared ReadOnly _setting1 As String
    Private Shared ReadOnly _setting2 As String
    Private Shared ReadOnly _setting3 As String

#End Region

#Region "CSV CodigosPostales Lice"

    <Serializable>
    Public Class CodigoPostalItem
#Region "Campos"
        Public Property CodigoPostal As String
        Public Property Poblacion As String
        Public Property Provincia As String
#End Region
    End Class

#End Region

End Class
