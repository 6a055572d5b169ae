''' <summary>
''' Prints kitchen emissions using a layout read from an XML design file, as an IAvisosDeCocina
''' implementation. The first useful Emitir call loads the design from the designs folder and keeps
''' it for later calls. If the load returns Nothing, the instance stops printing for good. Emitir
''' skips datasets that are null or have no Cabecera rows, and prints with Cabecera as the main
''' table. EmitirMensajeSimple does nothing and returns True.
''' </summary>
Public Class ImpresorDisenyoAdapter
    Implements IAvisosDeCocina

    Private mImpresor As CapaUtil.zClsImpresion
    Private ReadOnly mImp As CapaUtil.zClsImpresion.ConfiguracionImpresora

    Private ReadOnly mNombreFicheroDisenyo As String
    ''' <summary>
    ''' This flag is set when a design load fails and is never cleared, so later Emitir calls return
    ''' at once without retrying the load.
    ''' </summary>
    Private mDisenyoIncorrecto As Boolean

    Public Sub New(drImp As DsImpresoras.ImpresorasRow, nombreFicheroDisenyo As String)
        mImpresor = Nothing
        mImp = New CapaUtil.zClsImpresion.ConfiguracionImpresora(drImp)
        mNombreFicheroDisenyo = nombreFicheroDisenyo
        mDisenyoIncorrecto = False
    End Sub

    Public Sub Emitir(dsEmision As DsEmisionCocina) Implements IAvisosDeCocina.Emitir
        If dsEmision Is Nothing OrElse mDisenyoIncorrecto OrElse dsEmision.Cabecera.Rows.Count = 0 Then Exit Sub

        If mImpresor Is Nothing Then mImpresor = CapaUtil.zClsImpresion.CargarDisenyoDesdeXML(
                                                    CapaUtil.zClsAplicacion.Rutas.Disenyos &
                                                    "\" & mNombreFicheroDisenyo, mImp)

        If mImpresor Is Nothing Then
            mDisenyoIncorrecto = True
            Exit Sub
        End If
        dsEmision.AcceptChanges()
        mImpresor.ImprimirDisenyo(False, dsEmision, dsEmision.Cabecera)
    End Sub

    Public Function EmitirMensajeSimple(dsEmision As DsMonitorCocina.CabeceraComandaRow, Msg As String, _
                      CodEmpleadoDestino As Integer) As Boolean Implements IAvisosDeCocina.EmitirMensajeSimple
        Return True
    End Function
End Class
