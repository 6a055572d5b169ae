Imports System.IO
Imports System.Text

' The rest of the handlers' transport base: the client it serves, how a command is run, and the
' answers the handlers give (flags and texts, a reset, messages) with the texts they read.
Partial Public MustInherit Class CommandTransport

  Public Sub New(ByVal Cliente As TicketPrinter)
    Client = Cliente
    _encoding = Encoding.UTF8
  End Sub

  ''' <summary>
  ''' The prefix typed before a PLU ("units*") kept while a keyboard of the handheld stays open.
  ''' </summary>
  Protected Property PendingPLU As String = ""

  ''' <summary>
  ''' The last answer: its flags and texts, or a reset of the handheld (Reset).
  ''' </summary>
  Public ReadOnly Property ResponseFlags As Boolean()
  Public ReadOnly Property ResponseData As String()
  Public ReadOnly Property Reset As Boolean

  ''' <summary>A query's answer (the stream SerializeCommand gives), Nothing for a command.</summary>
  Public ReadOnly Property ResponseStream As MemoryStream

  ''' <summary>The messages shown on the handheld since it was created.</summary>
  Public ReadOnly Property Messages As New List(Of String)

  ''' <summary>
  ''' Runs one command of the handheld in this state and gives its answer (ResponseFlags,
  ''' ResponseData, Reset); a query (one SerializeCommand answers) gives ResponseStream.
  ''' </summary>
  Public Sub Process(ByVal comando As enumComandos, ByVal datos As String)
    _ResponseFlags = Nothing
    _ResponseData = Nothing
    _Reset = False
    _ResponseStream = SerializeCommand(comando, If(datos, ""))
    If _ResponseStream Is Nothing Then SendCommand(comando, If(datos, ""))
  End Sub

  Protected Sub SendResponse(Optional ByVal flags As Boolean() = Nothing, Optional ByVal datos As String() = Nothing)
    _ResponseFlags = If(flags, New Boolean() {})
    _ResponseData = If(datos, New String() {})
  End Sub

  Protected Sub SendReset()
    _Reset = True
  End Sub

  Protected Sub ShowMessage(ByVal botones As MessageBoxButtons, ByVal texto As String)
    Messages.Add(texto)
  End Sub

  ' No file holds the handheld's connection (its socket server), so a question can't reach it:
  ' an options menu and an amount asked come back cancelled.

  Protected Function ShowOptionsMenu(ByVal opciones As CapaDatosProcesos.DsCoDesc.DtCoDescDataTable, ByVal titulo As String, ByVal permitirCancelar As Boolean) As Decimal
    Messages.Add(titulo)
    Return -1
  End Function

  Protected Function RequestAmount(ByVal enteros As Integer, ByVal decimales As Integer, ByVal permitirCancelar As Boolean, ByVal titulo As String, ByVal valorInicial As String, ByRef cancelado As Boolean) As Decimal
    Messages.Add(titulo)
    cancelado = True
    Return 0
  End Function

  ''' <summary>The order's total with tip, as the handheld shows it.</summary>
  Protected Function GetTotalText() As String
    Return CapaUtil.zDecimales.bDecPrecioParaTotal(Client.TPV.CurrentOrder.Cabecera.Total_Con_Propina)
  End Function

  ''' <summary>The table, and its sub-table when one is selected ("12" or "12/2").</summary>
  Protected Function GetTableLabel() As String
    Dim Etiqueta As String = Client.TPV.TableNumber.ToString()
    If Client.TPV.InSubTable Then Etiqueta &= "/" & Client.TPV.CurrentSubTable.ToString()
    Return Etiqueta
  End Function

  ''' <summary>The order's line whose number the handheld sends.</summary>
  Protected Function GetLine(ByVal numero As String) As CapaDatos.DsComandas.Comandas_LineasRow
    For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Client.TPV.OrderLines.Select("Linea = " & CapaUtil.zSQL.Numero(CDec(Val(numero))))
      Return Linea
    Next
    Return Nothing
  End Function

  Protected ReadOnly Property ResponseWriter As New CommandResponseWriter(Encoding.UTF8)

  Public Sub Dispose() Implements IDisposable.Dispose
    _running = False
    _disposed = True
  End Sub

  ''' <summary>The answers of the query commands as a stream: a text, or a table as XML.</summary>
  Public Class CommandResponseWriter
    Private ReadOnly _encoding As Encoding

    Public Sub New(ByVal codificacion As Encoding)
      _encoding = codificacion
    End Sub

    Public Function FromText(ByVal texto As StringBuilder) As MemoryStream
      Return New MemoryStream(_encoding.GetBytes(texto.ToString()))
    End Function

    Public Function FromText(ByVal texto As String) As MemoryStream
      Return FromText(New StringBuilder(texto))
    End Function

    Public Function FromTable(ByVal tabla As DataTable) As MemoryStream
      Dim Flujo As New MemoryStream
      tabla.WriteXml(Flujo, XmlWriteMode.WriteSchema)
      Flujo.Position = 0
      Return Flujo
    End Function
  End Class

End Class

Partial Public Class TcpConnection

  Public Overrides Function BuildFrame() As CommandTransport.CommandFrame
    Return New CommandTransport.CommandFrame()
  End Function

  Public Overrides Sub WriteData(value As Byte, stream As MemoryStream)
    stream.WriteByte(value)
  End Sub

  Protected Overrides Function ReadTitle() As String
    Return ""
  End Function

  Protected Overrides Function AskConfirmation(defaultAccept As Boolean) As DialogChoice
    Return New DialogChoice()
  End Function

  Protected Overrides Sub ResetState()
  End Sub

  Public Overrides Sub CloseDevice()
    If QPdispositivo IsNot Nothing Then QPdispositivo.Close()
  End Sub

End Class
