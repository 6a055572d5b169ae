Imports System.IO
Imports System.Text

''' <summary>
''' Permite escribir y leer enteros y bytes en flujos binarios.
''' </summary>
Public Class StreamByteFraming


    ''' <summary>
    ''' Tamaño máximo que hay configurado en el servidor para namedpipes.
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MaxNamedPipeLength As Integer = 65535

    ''' <summary>
    ''' Tamaño del número entero que se envió como informacion de tamaño de bloque de datos.
    ''' </summary>
    ''' <remarks></remarks>
    Private Shared _IntegerLenght As Integer = 4

    ''' <summary>
    ''' Escribe en el canal el entero de la longitud del bloque 
    ''' y los datos de longitud delante.
    ''' Si DataBytes es nulo, se escribe únicamente
    ''' la longitud 0, sin datos, con su Info asociada.
    ''' </summary>
    ''' <param name="ioStream"></param>
    ''' <param name="DataBytes"></param>
    ''' <remarks></remarks>
    Public Shared Sub WriteBytes(ioStream As Stream, DataBytes As Byte())

        If DataBytes Is Nothing Then
            WriteSafeInteger(ioStream, 0)
            Return
        End If

        WriteSafeInteger(ioStream, DataBytes.Length)

        Dim BufferSize As Integer = 60000
        If DataBytes.Length <= BufferSize Then
            ioStream.Write(DataBytes, 0, DataBytes.Length)
            ioStream.Flush()
            Return
        End If

        Try
            Dim BytesEscritosATope As Integer = 0
            While BytesEscritosATope < DataBytes.Length
                Dim CantidadPorEscribir As Integer = DataBytes.Length - BytesEscritosATope
                If CantidadPorEscribir > BufferSize Then CantidadPorEscribir = BufferSize
                ioStream.Write(DataBytes, BytesEscritosATope, CantidadPorEscribir)
                ioStream.Flush()
                BytesEscritosATope = BytesEscritosATope + CantidadPorEscribir
            End While
        Catch ex As Exception
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Lee de un canal un bloque que tiene al principio escrita su longitud.
    ''' Si lee el array de bytes perfectamente, devuelve el array.
    ''' Si lee el array de bytes con longitud 0, se devuelve un array vacío, no un array nulo.
    ''' Si falla la lectura, se devuelve nulo.
    ''' </summary>
    ''' <param name="ioStream"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ReadBytes(ioStream As Stream) As Byte()

        Dim LongitudBytes As Integer = ReadSafeInteger(ioStream)
        If LongitudBytes < 0 Then Return Nothing
        If LongitudBytes = 0 Then Return New Byte() {}

        Return ReadNBytes(ioStream, LongitudBytes)

    End Function


    ''' <summary>
    ''' Permite serializar una serie de bloques diferentes.
    ''' Si ListOfDataBytes es NULO, no se escribe nada y solo se vacía el flujo.
    ''' </summary>
    ''' <param name="ioStream"></param>
    ''' <param name="ListOfDataBytes"></param>
    ''' <remarks></remarks>
    Public Shared Sub WriteListOfBytes(ioStream As Stream, ListOfDataBytes As List(Of Byte()))

        If ListOfDataBytes Is Nothing OrElse ioStream Is Nothing Then
            If ioStream IsNot Nothing Then
                ioStream.Flush()
            End If
            Return
        End If

        Dim LongDatosTotal As Integer
        For Each ByteArray In ListOfDataBytes
            ' Info del N bytes del siguiente intem
            LongDatosTotal += _IntegerLenght
            ' Bytes del siguiente item
            If ByteArray IsNot Nothing Then LongDatosTotal += ByteArray.Length
        Next

        WriteSafeInteger(ioStream, LongDatosTotal)

        ' Recorremos cada byte-array para enviar
        For Each ByteArray In ListOfDataBytes
            WriteBytes(ioStream, ByteArray)
        Next
        ioStream.Flush()

    End Sub


    ''' <summary>
    ''' Permite extraer de un flujo IO una serie de matrices que veníann 
    ''' serializados con 'WriteListOfBytes'.
    ''' </summary>
    ''' <param name="ioStream"></param>
    ''' <returns>Una lista de los diferentes BytePtr. En caso de error, devuelve NULL.</returns>
    ''' <remarks></remarks>
    Public Shared Function ReadListOfBytes(ioStream As Stream) As List(Of Byte())

        Dim ListaRetorno As New List(Of Byte())

        Dim LongDatosTotal As Integer
        Dim LongDatosLeidoAhora As Integer

        LongDatosTotal = ReadSafeInteger(ioStream)
        If LongDatosTotal < 0 Then Return Nothing
        If LongDatosTotal = 0 Then Return ListaRetorno


        While LongDatosLeidoAhora < LongDatosTotal

            Dim LongDatosLeidosDelSiguiente = ReadSafeInteger(ioStream)
            If LongDatosLeidosDelSiguiente < 0 Then Return Nothing

            ' Info del N bytes del siguiente item
            LongDatosLeidoAhora += (_IntegerLenght + LongDatosLeidosDelSiguiente)

            Dim ByteArray As Byte()
            If LongDatosLeidosDelSiguiente > 0 Then
                ByteArray = ReadNBytes(ioStream, LongDatosLeidosDelSiguiente)
                If ByteArray Is Nothing Then
                    ' El byte array se ha quedado a nulo
                    Return Nothing
                End If
            Else
                ByteArray = New Byte() {}
            End If
            ListaRetorno.Add(ByteArray)

            ' Para sacar el siguiente elemento de la lista
        End While

        Return ListaRetorno
    End Function


    ''' <summary>
    ''' Lee NBytes de un ioStream.
    ''' Si lee perfectamente, devuelve el array de bytes.
    ''' Si no puede leer NBytes, ocurre timeout, o el canal se rompe, devuelve inmediatamente NULL.
    ''' </summary>
    ''' <param name="ioStream"></param>
    ''' <param name="LongitudDatos"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ReadNBytes(ioStream As Stream, LongitudDatos As Integer) As Byte()

        Dim Datos(LongitudDatos - 1) As Byte
        Dim RestaPorLeer As Integer = LongitudDatos
        Dim OffsetParaLlenarDatos As Integer
        Dim CantidadLeidaDeVezEnCuando As Integer
        Dim CantidadAcumulada As Integer

        While ioStream.CanRead AndAlso RestaPorLeer > 0
            CantidadLeidaDeVezEnCuando = ioStream.Read(Datos, OffsetParaLlenarDatos, RestaPorLeer)
            If CantidadLeidaDeVezEnCuando = 0 Then Exit While
            RestaPorLeer = RestaPorLeer - CantidadLeidaDeVezEnCuando
            OffsetParaLlenarDatos = OffsetParaLlenarDatos + CantidadLeidaDeVezEnCuando
            CantidadAcumulada = CantidadAcumulada + CantidadLeidaDeVezEnCuando
        End While

        If CantidadAcumulada <> LongitudDatos Then Return Nothing

        Return Datos
    End Function

    ''' <summary>
    ''' Escribe en el canal un entero de 4 bytes.
    ''' </summary>
    ''' <param name="ioStream"></param>
    ''' <param name="valor"></param>
    ''' <remarks></remarks>
    Public Shared Sub WriteSafeInteger(ioStream As Stream, valor As Integer)
        Dim ByteValor() As Byte
        ByteValor = BitConverterLittleEndianSafe.GetBytes(valor)
        ioStream.Write(ByteValor, 0, ByteValor.Length)
    End Sub


    ''' <summary>
    ''' Lee un entero de 4 bytes del canal.
    ''' devuelve (-1) si hay error.
    ''' </summary>
    ''' <param name="ioStream"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ReadSafeInteger(ioStream As Stream) As Integer
        Dim CantidadLeidad As Integer
        Dim ByteBuffer() As Byte = ReadNBytes(ioStream, 4)
        CantidadLeidad = If(ByteBuffer Is Nothing, 0, ByteBuffer.Length)
        If CantidadLeidad <> 4 Then
            Return (-1)
        End If
        Return BitConverterLittleEndianSafe.ToInt32(ByteBuffer, 0)

    End Function


    Public Shared Sub WriteStringUTF8(ioStream As Stream, Cadena As String)
        WriteBytes(ioStream, System.Text.Encoding.UTF8.GetBytes(Cadena))
    End Sub

    Public Shared Function ReadStringUTF8(ioStream As Stream) As String
        Dim Datos As Byte() = ReadBytes(ioStream)
        If Datos Is Nothing Then Return Nothing
        Return Encoding.UTF8.GetString(Datos)
    End Function

#Region "Utilidades para serialización de una lista de array de bytes."

    ''' <summary>
    ''' Convierte una lista de array de bytes a un array de bytes.
    ''' El resultado puede meterse en una columna blob de la BBDD.
    ''' </summary>
    ''' <param name="ListOfDataBytes"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ListOfBytesSerialize(ListOfDataBytes As List(Of Byte())) As Byte()

        If ListOfDataBytes Is Nothing OrElse ListOfDataBytes.Count = 0 Then
            Return New Byte() {}
        End If

        Dim LongDatosTotal As Integer
        For Each ByteArray In ListOfDataBytes
            ' Info del N bytes del siguiente intem
            LongDatosTotal = LongDatosTotal + (_IntegerLenght + ByteArray.Length)
        Next

        Dim ArrayRetorno(0 To LongDatosTotal - 1) As Byte
        Dim PunteroInsercion As Integer = 0
        For Each ByteArray In ListOfDataBytes
            Array.Copy(BitConverterLittleEndianSafe.GetBytes(ByteArray.Length), 0, ArrayRetorno, PunteroInsercion, _IntegerLenght)
            PunteroInsercion = PunteroInsercion + _IntegerLenght
            Array.Copy(ByteArray, 0, ArrayRetorno, PunteroInsercion, ByteArray.Length)
            PunteroInsercion = PunteroInsercion + ByteArray.Length
        Next

        ListOfBytesSerialize = ArrayRetorno

    End Function


    ''' <summary>
    ''' Recupera una lista de array de bytes que ya viene convertido en un solo array de bytes.
    ''' En caso que el array esté vacío, se devuelve una lista vacía, no una lista nula.
    ''' </summary>
    ''' <param name="BytesEntrada"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ListOfBytesDeserialize(BytesEntrada() As Byte) As List(Of Byte())
        Dim ListaRetorno As New List(Of Byte())
        Dim LongDatosTotal As Integer
        Dim LongDatosLeidoAhora As Integer


        LongDatosTotal = BytesEntrada.Length
        If LongDatosTotal = 0 Then
            Return ListaRetorno
        End If

        Dim PunteroLectura As Integer = 0

        While LongDatosLeidoAhora < LongDatosTotal

            Dim LongDatosLeidosDelSiguiente As Integer
            LongDatosLeidosDelSiguiente = BitConverterLittleEndianSafe.ToInt32(BytesEntrada, PunteroLectura)
            PunteroLectura = PunteroLectura + _IntegerLenght

            ' Info del N bytes del siguiente item
            LongDatosLeidoAhora += (_IntegerLenght + LongDatosLeidosDelSiguiente)

            Dim ByteArray As Byte()

            If LongDatosLeidosDelSiguiente > 0 Then
                ReDim ByteArray(0 To LongDatosLeidosDelSiguiente - 1)
                Array.Copy(BytesEntrada, PunteroLectura, ByteArray, 0, LongDatosLeidosDelSiguiente)
                PunteroLectura = PunteroLectura + LongDatosLeidosDelSiguiente
            Else
                ByteArray = New Byte() {}
            End If
            ListaRetorno.Add(ByteArray)

            ' Para sacar el siguiente elemento de la lista
        End While

        Return ListaRetorno
    End Function


#End Region


End Class
