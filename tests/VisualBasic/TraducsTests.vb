Imports Xunit

Public Class TraducsTests

    <Fact>
    Public Sub ElIdiomaGrabadoSeActivaConSusOrdinales()
        ' Saving the language to disk returns True on success, but it only becomes the active
        ' language after Inicializar runs, so every switch below is saved and then followed by
        ' Inicializar.
        Assert.True(Traducs.Traducs.Idioma_GrabarEnDisco(Traducs.Traducs.enumIdiomasTraducibles.Ingles))
        Traducs.Traducs.Inicializar()
        Assert.Equal(Traducs.Traducs.enumIdiomasTraducibles.Ingles, Traducs.Traducs.IdiomaActual)
        Assert.Equal("2nd", Traducs.Traducs.DameOrdinal(2))
        ' The English suffix follows the last digit, so 21 gives "st" and not "th".
        Assert.Equal("21st", Traducs.Traducs.DameOrdinal(21))

        Assert.True(Traducs.Traducs.Idioma_GrabarEnDisco(Traducs.Traducs.enumIdiomasTraducibles.Frances))
        Traducs.Traducs.Inicializar()
        ' For French, passing True as the third argument gives the "nde" form of 2, and leaving it
        ' out gives the "ème" form.
        Assert.Equal("2nde", Traducs.Traducs.DameOrdinal(2, False, True))
        Assert.Equal("2ème", Traducs.Traducs.DameOrdinal(2, False))

        Assert.True(Traducs.Traducs.Idioma_GrabarEnDisco(Traducs.Traducs.enumIdiomasTraducibles.Español))
        Traducs.Traducs.Inicializar()
        Assert.Equal("3ª", Traducs.Traducs.DameOrdinal(3, False))
        ' A declared key gives its text (here its own name, the texts being in no file); an unknown
        ' one gives "" rather than Nothing.
        Assert.Equal("T4021", Traducs.Traducs.Traduc(4021))
        Assert.Equal("", Traducs.Traducs.Traduc(999999))
    End Sub

    <Fact>
    Public Sub LasColumnasSqlTomanElTextoDeSuTablaYSinoElGeneral()
        ' The SQL column texts are shared state, so they are cleared here and again at the end to
        ' keep other tests out of this one.
        Traducs.Traducs_SQL.LiberarTraducsSQL()
        Traducs.Traducs_SQL.SQL_AddCol("Articulos", "Codigo", "código artículo")
        Traducs.Traducs_SQL.SQL_AddCol("Codigo", "CÓDIGO")
        ' A second general text for "Codigo" does not replace the first, since "Clientes" still
        ' gets "Código" below. Both texts come back with only their first letter in capitals.
        Traducs.Traducs_SQL.SQL_AddCol("Codigo", "otro")
        ' Trace: the spaces around " Codigo" and " Nombre " are trimmed and the empty entry
        ' between the commas is dropped. The "Articulos" text takes priority over the general one.
        ' "Nombre" has no text and gets "T7". "x AS y" already has an alias and is kept as it is.
        Assert.Equal("Codigo AS [Código artículo],Nombre AS [T7],x AS y",
                     Traducs.Traducs_SQL.SQL_TraducCols("Articulos", " Codigo,, Nombre ,x AS y"))
        Assert.Equal("Codigo AS [Código]", Traducs.Traducs_SQL.SQL_TraducCols("Clientes", "Codigo"))
        ' A table of Nothing gives an empty string even when the column has a general text.
        Assert.Equal("", Traducs.Traducs_SQL.SQL_TraducCols(Nothing, "Codigo"))
        Traducs.Traducs_SQL.LiberarTraducsSQL()
    End Sub

End Class
