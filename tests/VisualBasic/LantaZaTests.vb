Imports Xunit
Imports LantaZa.WebLink_ComandosEncriptados_InOut

' LantaZa: the web-link command messages travel as JSON, the room states as protobuf.
Public Class LantaZaTests

    ''' <summary>
    ''' A format-list answer carrying one column keyed by field name goes to JSON and back with
    ''' Newtonsoft.Json.
    ''' </summary>
    <Fact>
    Public Sub UnaRespuestaFormatListSeEnviaYSeLeeIgual()
        Dim Respuesta As New wsOutputFormatList With {.ErrorMessage = ""}
        Dim Columna As New RenverelGridColumn With {.Campo = "Nombre", .DataType = "String", .MaxLength = 50, .EsEditable = True, .Editor = "texto"}
        Columna.Header.Caption = "Nombre del artículo"
        ' Columns are added as key/value pairs and read back by key at 366, so the collection
        ' still works as a keyed dictionary after deserialization.
        Respuesta.Columns.Add(New KeyValuePair(Of String, RenverelGridColumn)("Nombre", Columna))

        Dim Texto = Newtonsoft.Json.JsonConvert.SerializeObject(Respuesta)
        Dim Leida = Newtonsoft.Json.JsonConvert.DeserializeObject(Of wsOutputFormatList)(Texto)

        Dim LeidaColumna = Leida.Columns("Nombre")
        ' MaxLength is read back as Precision and Header.Caption as Label, so the values cross
        ' under other member names.
        Assert.Equal(50, LeidaColumna.Precision)
        Assert.Equal("Nombre del artículo", LeidaColumna.Label)
        Assert.False(LeidaColumna.DeberiaSerVisible)
        ' A key added twice is refused, as by the dictionary itself.
        Assert.Throws(Of ArgumentException)(Sub() Respuesta.Columns.Add(New KeyValuePair(Of String, RenverelGridColumn)("Nombre", Columna)))
    End Sub

    <Fact>
    Public Sub UnaColumnaEditableSinEditorSeEnviaYSeLee()
        ' A column with only a field, a type and the editable flag, without any editor or length,
        ' still round-trips through JSON.
        Dim Columna As New RenverelGridColumn With {.Campo = "Precio", .DataType = "Decimal", .EsEditable = True}
        Dim Leida = Newtonsoft.Json.JsonConvert.DeserializeObject(Of RenverelGridColumn)(Newtonsoft.Json.JsonConvert.SerializeObject(Columna))
        Assert.False(Leida.DeberiaSerVisible)
    End Sub

    ''' <summary>
    ''' Room states use protobuf, not JSON. Table 13 is joined to main table 12.
    ''' </summary>
    <Fact>
    Public Sub ElEstadoDeLasMesasViajaEnProtobuf()
        Dim Salon As New LantaZa.ProtoSalonEstadoMesas
        ' Only table 12 is marked Reservada, while 13 leaves it unset. The assertions read the
        ' tables back by list position.
        Salon.EstadoMesas.Add(New LantaZa.ProtoMesaEstado With {.NumMesa = 12, .MesaPpal = 12, .Juntada = False, .Reservada = True})
        Salon.EstadoMesas.Add(New LantaZa.ProtoMesaEstado With {.NumMesa = 13, .MesaPpal = 12, .Juntada = True})

        Dim Leido As LantaZa.ProtoSalonEstadoMesas
        Using Flujo As New IO.MemoryStream
            ProtoBuf.Serializer.Serialize(Flujo, Salon)
            Flujo.Position = 0
            Leido = ProtoBuf.Serializer.Deserialize(Of LantaZa.ProtoSalonEstadoMesas)(Flujo)
        End Using

        Assert.Equal(2, Leido.EstadoMesas.Count)
        Assert.True(Leido.EstadoMesas(0).Reservada)
        Assert.Equal(12, Leido.EstadoMesas(1).MesaPpal)
        Assert.True(Leido.EstadoMesas(1).Juntada)
    End Sub

End Class
