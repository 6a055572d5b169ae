''' <summary>
''' Fills a typed dataset with the barcode types a user can pick and their encoding modes. The enum
''' supplies the numeric type values, which are stored in both tables. ObtenerDsCodigosBarras writes
''' Modo rows (type, mode number, label) and CodigoDeBarras rows, each linked to one Modo row as its
''' mode.
''' </summary>
Public Class ClsShCodBarras

    Public Const DBSN As String = "BARCODE_LICENSE_SERIAL"

    ''' <summary>
    ''' Values are not consecutive, so code must use the named members rather than assume a range.
    ''' </summary>
    Public Enum enumTipoCodigoBarras As Short
        Code_39 = 0
        Code_93 = 6
        Code_128 = 8
        Code_128B = 45
        EAN_128 = 9 'GS1-128
        EAN_13 = 12
        EAN_8 = 15

        ISBN = 30
        ISSN = 31
        ISMN = 32

        Code_11 = 37


        DataMatrix = 81
        MaxiCode = 82
        PDF417 = 83
        Micro_PDF = 84
        Databar = 85
        QRCode = 86
        PDF417_Truncado = 87
        MicroQR = 88

    End Enum

    ''' <summary>
    ''' Each call adds rows without checking for existing ones, so calling it twice on the same
    ''' dataset duplicates the list.
    ''' </summary>
    Public Shared Sub ObtenerDsCodigosBarras(ds As DsTipoCodigoBarras)
        Dim tblListado As DsTipoCodigoBarras.CodigoDeBarrasDataTable = ds.CodigoDeBarras
        ' Without the CodigoDeBarras table, the method returns before touching Modo, leaving both
        ' tables unchanged.
        If tblListado Is Nothing Then Exit Sub
        Dim modoFila As DsTipoCodigoBarras.ModoRow
        Dim modoFila2 As DsTipoCodigoBarras.ModoRow

        ' This one mode row (mode 0, empty label) is keyed to Code_39 but shared by every linear
        ' type below and by the PDF417 family.
        modoFila = ds.Modo.AddModoRow(enumTipoCodigoBarras.Code_39, 0, "")
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.Code_39, modoFila, "Code 39")
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.Code_93, modoFila, "Code 93")
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.Code_128, modoFila, "Code 128")
        ' Some display names come from Traduc by numeric id, while the others are fixed text.
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.Code_128B, modoFila, Traducs.Traducs.Traduc(10388))

        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.EAN_128, modoFila, "EAN 128")
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.EAN_13, modoFila, "EAN 13")
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.EAN_8, modoFila, "EAN 8")

        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.ISBN, modoFila, "ISBN")
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.ISSN, modoFila, "ISSN")
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.ISMN, modoFila, "ISMN")

        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.Code_11, modoFila, "Code 11")


        ' For two-dimensional types, the first Modo row added is the one linked to the barcode
        ' row. Extra modes are found only through the type value.
        modoFila2 = ds.Modo.AddModoRow(enumTipoCodigoBarras.DataMatrix, 0, Traducs.Traducs.Traduc(10392))
        ds.Modo.AddModoRow(enumTipoCodigoBarras.DataMatrix, 1, Traducs.Traducs.Traduc(7169))
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.DataMatrix, modoFila2, "DataMatrix")

        ' MaxiCode's linked mode is number 4, not 0.
        modoFila2 = ds.Modo.AddModoRow(enumTipoCodigoBarras.MaxiCode, 4, Traducs.Traducs.Traduc(10401))
        ds.Modo.AddModoRow(enumTipoCodigoBarras.MaxiCode, 5, Traducs.Traducs.Traduc(10404))
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.MaxiCode, modoFila2, "MaxiCode")


        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.PDF417, modoFila, "PDF417")
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.PDF417_Truncado, modoFila, Traducs.Traducs.Traduc(10407))
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.Micro_PDF, modoFila, "Micro PDF417")


        modoFila2 = ds.Modo.AddModoRow(enumTipoCodigoBarras.Databar, 0, Traducs.Traducs.Traduc(10412))
        ds.Modo.AddModoRow(enumTipoCodigoBarras.Databar, 4, Traducs.Traducs.Traduc(10414))
        ds.Modo.AddModoRow(enumTipoCodigoBarras.Databar, 5, Traducs.Traducs.Traduc(10416))
        ds.Modo.AddModoRow(enumTipoCodigoBarras.Databar, 6, Traducs.Traducs.Traduc(10418))
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.Databar, modoFila2, "Databar (RSS)")


        ' MicroQR reuses QR Code's linked mode, and no Modo rows carry MicroQR's own type value.
        modoFila2 = ds.Modo.AddModoRow(enumTipoCodigoBarras.QRCode, 0, Traducs.Traducs.Traduc(10421))
        ds.Modo.AddModoRow(enumTipoCodigoBarras.QRCode, 1, Traducs.Traducs.Traduc(10423))
        ds.Modo.AddModoRow(enumTipoCodigoBarras.QRCode, 2, "Byte")

        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.QRCode, modoFila2, Traducs.Traducs.Traduc(10425))
        tblListado.AddCodigoDeBarrasRow(enumTipoCodigoBarras.MicroQR, modoFila2, Traducs.Traducs.Traduc(10427))
    End Sub

End Class
