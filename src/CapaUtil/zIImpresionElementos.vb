' Describes one element of a print design: control kind, bounding rectangle, colours, font, text,
' border pen, image file and text alignment, plus a binding to a data field through a section
' code, table and field keys and a format, with barcode settings and a multiline mode.
' zIImpresor.ImprimirElemento takes an element of this type.
Imports System.Drawing

#Region "IMPLEMENTACION DE UN ELEMENTO"
Public Interface zIImpresionElementos

    Property zTipoDeControl() As zModImpresionDeclaracions.TipoElemento
    Property zBordes() As Rectangle
    Property zColorFondo() As Color
    Property zColorFuente() As Color
    Property zFuente() As Drawing.Font
    Property zTexto() As String
    Property zPenBorde() As Pen
    Property zNombreFicheroImagen() As String
    Property zAlineacionTexto() As zModImpresionDeclaracions.enumAlineacionTexto
    Property zCodSeccion() As Integer
    Property zKeyCampoAsociado() As String
    Property zKeyTablaAsociada() As String
    Property zNombreCampoAsociado() As String
    Property zFormatoTextoAsociado() As String
    ''' <summary>
    ''' Condition and result come in three fixed pairs; zCodCondiciones is a separate integer.
    ''' </summary>
    Property zCondicion1() As zModImpresionDeclaracions.enumCondicionesCamposAsociados
    Property zResultado1() As String
    Property zCondicion2() As zModImpresionDeclaracions.enumCondicionesCamposAsociados
    Property zResultado2() As String
    Property zCondicion3() As zModImpresionDeclaracions.enumCondicionesCamposAsociados
    Property zResultado3() As String
    Property zCodCondiciones() As Integer
    Property zCodBarras() As PropiedadesCodBarras
    Property zTipoMultiline() As zModImpresionDeclaracions.enumTipoMultiline

End Interface
#End Region
