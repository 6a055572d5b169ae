''' <summary>
''' Declares the commands a display device accepts: clearing the screen, positioning and writing
''' text with absolute or relative alignment, fonts, remote images, sleep and wake, reset, scanner,
''' backlight, beep and a version request, plus input filtering and retrieval of a command buffer as
''' bytes.
''' </summary>
Public Interface IComandosPantalla
    ''' <summary>
    ''' Nine fixed anchor positions named vertical band first, then horizontal, for use with
    ''' TextoAlineacionAbsoluto.
    ''' </summary>
    Enum enumAlineacionAbsoluta
        SuperiorIzquierda
        SuperiorCentrado
        SuperiorDerecha
        CentradoIzquierda
        CentradoCentrado
        CentradoDerecha
        InferiorIzquierda
        InferiorCentrado
        InferiorDerecha
    End Enum
    Sub BorrarPantalla()
    Sub PosicionarTexto(ByVal X As Single, ByVal Y As Single)
    Sub PosicionarPixel(ByVal X As Single, ByVal Y As Single)
    Sub Texto(ByVal texto As String)
    Sub TextoAlineacionAbsoluto(ByVal Alineacion As enumAlineacionAbsoluta, ByVal Texto As String)
    ''' <summary>
    ''' Each relative call aligns along one axis only, using StringAlignment values Near, Center or
    ''' Far.
    ''' </summary>
    Sub TextoAlineacionRelativaHorizontal(ByVal AlineacionH As StringAlignment, ByVal Texto As String)
    Sub TextoAlineacionRelativaVertical(ByVal AlineacionV As StringAlignment, ByVal Texto As String)
    Sub DormirDispositivo()
    Sub DespertarDispositivo()
    Sub AplicarFuentePorId(ByVal NumeroFuente As Integer)
    Sub MostrarImagenXIdRemota(ByVal idImagen As Integer)
    Sub Reset()
    Sub ScannerActivar()
    Sub ScannerDesactivar()
    Sub RetroiluminacionActivar()
    Sub RetroiluminacionDesactivar()
    Sub Beep()
    Sub PedirVersionDispositivo()
    Function FiltroEntrada(ByVal Str As String) As String
    Function ObtenerBufferComandos() As Byte()
End Interface
