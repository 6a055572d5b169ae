Imports System.Drawing
Imports System.Drawing.Printing
Public Interface zIImpresor

    ''' <summary>
    ''' The two events share their names with the InicilizarImpresion and ImprimirPagina steps
    ''' below.
    ''' </summary>
    Event InicializarImpresion()
    Event ImprimirUnaPagina()

    ''' <summary>Lanza la impresión el usando el proveedor de impresión actual.</summary>
    ''' <remarks></remarks>
    Sub ImprimirDocumento()

    Sub ImprimirElemento(ByVal Elemento As zIImpresionElementos)

    ''' <summary>Obtiene o establece un valor boleano que indica si todavía quedan páginas
    ''' por imprimir.</summary>
    ''' <remarks></remarks>
    Property HayMasPaginas() As Boolean

    ''' <summary>Indica si el papel que se está usando para imprimir es papel en rollo.</summary>
    ''' <remarks></remarks>
    ReadOnly Property EsPapelContinuo() As Boolean

    ''' <summary>Devuelve el documento a imprimir del proveedor.</summary>
    ''' <remarks></remarks>
    Function ObtenerDocumentoAImprimir() As PrintDocument

    ''' <summary>Establece la altura del documento.</summary>
    ''' <remarks></remarks>
    Sub EstablecerAlturaDocumento(ByVal Altura As Integer)

    ''' <summary>Revisa como se comporta la impresora, para saber si es una impresora
    ''' de papel continuo o por hojas, y para saber su tamaño.
    ''' Tambien establece las coordenadas de inicio para el texto y el contador,
    ''' tambien inicializa la clase Graphics del PrintDocument
    ''' de la clase para que podamos dibujar en el. Establece la variable 
    ''' PaginaImpresa arrancándola a 0(Cero).
    ''' Usa NumeroDeCopias para saber cuantas veces se repite el documento.</summary>
    ''' <remarks></remarks>
    Sub InicilizarImpresion()

    ''' <summary>Se imprimirá o no dependiendo de si la logitud de IMPRIMIR for >= o &lt;
    ''' del valor de PaginaImpresa.(PaginaImpresa empieza en 0).
    ''' * Establece HasMor required.
    ''' * Lanza el evento DrawPage.
    ''' * Pone a True los parámetros que no dependen de la clase.
    ''' * Lanza el evento DrawPage.
    ''' * Si LogPrint ha llegado al final pone HasMorPaginas a False y acaba.
    ''' * Incrementa LogPrint.</summary>
    ''' <remarks></remarks>
    Sub ImprimirPagina()
    ''' <summary>
    ''' ErrorExistente and ErrorCadena are read-only. They expose an error state and its text to the
    ''' caller.
    ''' </summary>
    ReadOnly Property ErrorExistente As Boolean
    ReadOnly Property ErrorCadena As String

End Interface
