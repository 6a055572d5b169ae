' Holds label-printing settings in private fields and exposes two of them read-only: the label
' type code and the sheet size, which is reported as the print area.
Imports CapaUtil
Imports System.Drawing

Public Class LabelPrintOptions

    Private dtCabeceras As DataTable

    Private ReadOnly dsCapaEtiqueta As Etiquetas.DsDisenyoEtiqueta
    ''' <summary>
    ''' Because it is ReadOnly, this can only be set in a declaration or constructor, so
    ''' TipoEtiqueta always returns the same code for an instance.
    ''' </summary>
    Private ReadOnly nTipoEtiqueta As SharedConstants.LabelCode
    Private documentosImprimibles As ClsDocumentosImprimibles

    Private ReadOnly puntosVariables As List(Of Point)
    Private nNumElementosPagina As Integer

    Private tamDocumento As New SizeF()

    Private tamHoja As Size
    Private dataColumn1 As DataColumn

    Private ReadOnly bFuncionalidadPlantilla As Boolean

    Private nValorSigRecord As Integer


    Private ReadOnly bImprimirImagenes As Boolean


    Private nSeImprimioDatos As Integer


    Private colElementos As List(Of zIImpresionElementos)
    Private ReadOnly colEtiquetas As List(Of zIImpresionElementos)

    Private nColumnas As Integer

    Public ReadOnly Property TipoEtiqueta() As SharedConstants.LabelCode
        Get

            Return nTipoEtiqueta
        End Get
    End Property

    ''' <summary>
    ''' Returns the integer sheet size in tamHoja, not the floating-point tamDocumento; until
    ''' tamHoja is assigned it is an empty Size of 0 by 0.
    ''' </summary>
    Public ReadOnly Property PrintArea() As Size
        Get


            Return tamHoja
        End Get
    End Property


End Class
