Imports CapaDatosProcesos
Imports CapaUtil
Imports Xunit

' CapaDatosProcesos: the text-file importers of the back office's import screen (size-and-colour
' articles, purchase delivery notes), each run on a file of the layout the screen asks for.
Partial Public Class CapaDatosProcesos2Tests

    ''' <summary>A size-and-colour file's header of a plain article (no dimensions): 48 fields.</summary>
    Private Shared Function CabeceraTyC(Codigo As String, Descripcion As String, Pvp1 As String, ConPvp1 As String, Sobrescribir As String) As String
        Dim Campos(47) As String
        For i = 0 To 47
            Campos(i) = ""
        Next
        Campos(0) = "C" : Campos(1) = Codigo : Campos(2) = Descripcion : Campos(3) = "0" : Campos(4) = "0"
        Campos(5) = "3" : Campos(6) = "10" : Campos(7) = "S" : Campos(8) = "1"
        Campos(9) = Pvp1 : Campos(10) = "0" : Campos(11) = "0" : Campos(12) = "0" : Campos(13) = "0"
        Campos(14) = "10" : Campos(15) = "N" : Campos(16) = "S" : Campos(17) = "N" : Campos(24) = "0"
        ' The cost (25) is never taken; the first price (26) as asked; the other prices never.
        Campos(25) = "N" : Campos(26) = ConPvp1 : Campos(27) = "N" : Campos(28) = "N" : Campos(29) = "N" : Campos(30) = "N"
        Campos(37) = Sobrescribir : Campos(40) = "0" : Campos(41) = "N"
        Return String.Join(";", Campos)
    End Function

    <Fact>
    Public Sub UnFicheroDeTallaYColorConArticulosExistentesYNuevosTrataCadaUnoComoLoQueEs()
        Dim Ta = Conectar()
        IvaYDepartamento(Ta)
        BackOfficeTests.Registro(New CapaDatos.DsParamGenerales.ParamGeneralesDataTable, 1)
        Ejecutar(Ta, "DELETE FROM Articulos_Coeficientes WHERE Codigo IN (97101, 97102)", "DELETE FROM Articulos WHERE Codigo IN (97101, 97102)")
        Articulo(Ta, 97101, "CAMISA", 5D)
        Ejecutar(Ta, "UPDATE Articulos SET UPC = 2 WHERE Codigo = 97101")
        Dim Carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "imp_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Carpeta)
        Dim Fichero = IO.Path.Combine(Carpeta, "tyc.txt")
        Dim Rapport = IO.Path.Combine(Carpeta, "rapport.txt")
        ' The shirt is in the catalogue and may be overwritten (S), keeping its price and cost; the
        ' trousers are new, with their price. The new one comes last.
        IO.File.WriteAllText(Fichero, CabeceraTyC("97101", "CAMISA AZUL", "9", "N", "S") & vbCrLf & "S;1" & vbCrLf &
                                      CabeceraTyC("97102", "PANTALON", "7,50", "S", "N") & vbCrLf & "S;1" & vbCrLf)
        Dim Ds As New CapaDatos.DsImportaciones
        Dim R = Ds.DTImport.NewDTImportRow()
        Rellenar(R)
        R.Codigo = 1
        R.FicheroArticulosTyC = Fichero
        R.FicheroRapport = Rapport
        R.Rapport = True
        R.Separador = ";"
        Ds.DTImport.AddDTImportRow(R)

        Dim Log As String = ConAvisos(Sub() ArticleImporter2.ImportTyCArticles(R, False))
        Assert.True(Log = "", Log)
        Dim Anotado = If(IO.File.Exists(Rapport), IO.File.ReadAllText(Rapport), "")

        Dim Articulos As New DataTable
        Ta.Fill(Articulos, "Codigo, Descripcion, PVP1, UPC", "Articulos", "Codigo IN (97101, 97102)", "Codigo")
        Assert.True(Articulos.Rows.Count = 2, Anotado)
        ' The shirt is read and rewritten, not made again: its price and cost stay.
        Assert.True(CStr(Articulos.Rows(0)("Descripcion")).Trim() = "CAMISA AZUL", Anotado)
        Assert.Equal(5D, CDec(Articulos.Rows(0)("PVP1")))
        Assert.Equal(2D, CDec(Articulos.Rows(0)("UPC")))
        Assert.Equal("PANTALON", CStr(Articulos.Rows(1)("Descripcion")).Trim())
        Assert.Equal(7.5D, CDec(Articulos.Rows(1)("PVP1")))
        IO.Directory.Delete(Carpeta, True)
    End Sub

    <Fact>
    Public Sub UnFicheroDeAlbaranesDeCompraQueActualizaPreciosPreguntaSiGuardarlos()
        Dim Ta = Conectar()
        IvaYDepartamento(Ta)
        BackOfficeTests.Registro(New CapaDatos.DsParamGenerales.ParamGeneralesDataTable, 1)
        Ejecutar(Ta, "DELETE FROM Articulos_Coeficientes WHERE Codigo = 97103", "DELETE FROM Articulos WHERE Codigo = 97103")
        Articulo(Ta, 97103, "AGUA", 5D)
        Ejecutar(Ta, "DELETE FROM AlbaranesC_Cabecera WHERE Serie_Albaran = 'I71'", "DELETE FROM AlbaranesC_Lineas WHERE Serie_Albaran = 'I71'",
                 "DELETE FROM Almacenes WHERE Codigo = 971", "INSERT INTO Almacenes (Codigo, Descripcion) VALUES (971, 'TIENDA')")
        Dim Carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "imp_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Carpeta)
        Dim Fichero = IO.Path.Combine(Carpeta, "albaranes.txt")
        ' One note of supplier 97 into warehouse 971: 3 waters at 10 less 15%, to be sold at 6.
        IO.File.WriteAllText(Fichero, "C;97;2026-03-01;2026-03-01;ALB-1;971;1;N" & vbCrLf & "L;97103;AGUA;3;10;15;10;0;6;971" & vbCrLf & "S;1")
        Dim Ds As New CapaDatos.DsImportaciones
        Dim R = Ds.DTImport.NewDTImportRow()
        Rellenar(R)
        R.Codigo = 1
        R.FicheroAlbaC = Fichero
        R.FicheroRapport = IO.Path.Combine(Carpeta, "rapport.txt")
        R.Rapport = True
        R.Separador = ";"
        ' Update type 2: each line's sale price becomes the article's first price.
        R.AlbaCTipoActualiz = 2
        Ds.DTImport.AddDTImportRow(R)

        Dim Mensajes As New List(Of String)
        BackOfficeTests.Ventanas(Sub() ArticleImporter2.ImportDeliveryNotes(R, "I71", False), Mensajes)

        ' Asked once, for the whole file, whether the prices changed are to be saved too.
        Assert.Single(Mensajes)
        Assert.Equal(1, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM AlbaranesC_Cabecera WHERE Serie_Albaran = 'I71'"))
        ' Its line is saved with its total, and the water's first price becomes the file's.
        Assert.Equal(25.5D, CDec(Ta.EjecutarEscalar("SELECT Total FROM AlbaranesC_Lineas WHERE Serie_Albaran = 'I71'")))
        Assert.Equal(6D, CDec(Ta.EjecutarEscalar("SELECT PVP1 FROM Articulos WHERE Codigo = 97103")))
        IO.Directory.Delete(Carpeta, True)
    End Sub

End Class
