' Turns a stored room floor design into web output: tables and decorative objects with pixel
' sizes, HTML colours and backgrounds, plus the canvas size. FillDocuments reads the design from
' _contenedorDisenyo and resource paths from _rutaRaiz, so both must be set before it runs. It
' makes one pass over tables and one over objects, and both passes grow a shared bounding box.
' When bdjz is set, a later pass gives every item a quarter turn using that box and swaps the
' canvas sides.
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Partial Public Class RoomDesignBuilder
    Implements IResultSet(Of RoomDesignBuilder.RoomDesignPhase, FloorDesignHolder), IRequestHandler(Of wsOutputGetRoomDesign)

    Public Enum RoomDesignPhase As Integer
        Lowest = -2
        Lower = -1
        Ground = 0
        Elevated = 1
        Highest = 2
    End Enum

    Private _contenedorDisenyo As FloorDesignHolder
    Private _rutaRaiz As String
    Private _fase As RoomDesignPhase

    Public Sub FillDocuments(ByVal salida As wsOutputGetRoomDesign) Implements IRequestHandler(Of wsOutputGetRoomDesign).FillDocuments
        ' The left and top limits start at 0 and can only fall. The right and bottom limits start
        ' at 0 and grow to the farthest edge of any table or object.
        Dim minx = 0
        Dim miny = 0
        Dim MinWidth = 0
        Dim MinHeight = 0

        Dim disenyoSalon As ProtoDisenyoSalon = _contenedorDisenyo.bdjy
        ' Without a design, the method only sets the error text and leaves DesignData untouched.
        If disenyoSalon Is Nothing Then
            salida.ErrorMessage = "Diseño inexistente"
            Return
        End If

        '******************************************

        Dim lMesas = New List(Of RoomDesignData_Tables)
        For Each mesa In disenyoSalon.Mesas

            '[IMPORTANTE] 
            Dim forma = 0
            Dim orientacion = 0

            ' Stays 120 when Tamanyo matches none of the three size cases.
            Dim dfltTamMesa = 120

            Dim VWidth = 0 ' Mesa LISTA.Width
            Dim VHeight As Integer = 0 ' Mesa LISTA.Height

            Select Case mesa.Tamanyo
                Case enumTamanyoMesa.peque : dfltTamMesa = 40
                Case enumTamanyoMesa.medio : dfltTamMesa = 80
                Case enumTamanyoMesa.grande : dfltTamMesa = 120
            End Select

            ' Size scales with diners. A square's long side is base × diners / 5, and a circle is
            ' base × diners / 8 each way. For example, a medium (80) horizontal square for 10
            ' diners is 160 × 80, and a large (120) circle for 4 is 60 × 60. Any other shape, or a
            ' square with another orientation, stays 0 × 0.
            Select Case mesa.Forma
                Case enumFormaMesa.cuadrada
                    forma = 0
                    Select Case mesa.Orientacion
                        Case enumOrientacion.horizontal
                            orientacion = 0
                            VWidth = CInt(dfltTamMesa * mesa.Comensales / 5)
                            VHeight = dfltTamMesa
                        Case enumOrientacion.vertical
                            orientacion = 1
                            VWidth = dfltTamMesa
                            VHeight = CInt(dfltTamMesa * mesa.Comensales / 5)
                    End Select

                Case enumFormaMesa.circular
                    forma = 1
                    VWidth = CInt(dfltTamMesa * mesa.Comensales / 8)
                    VHeight = CInt(dfltTamMesa * mesa.Comensales / 8)

            End Select

            Dim rmd = New RoomDesignData_Tables With {
                .nummesa = mesa.numMesa,
                .x = mesa.X, .y = mesa.Y,
                 .cubiertos = mesa.Comensales, .ancho = VWidth, .alto = VHeight, .forma = forma, .orientacion = orientacion, .tamanyoBase = dfltTamMesa}

            ' Widens the bounding box; the object loop below updates the same four variables.
            If rmd.x < minx Then minx = rmd.x
            If rmd.y < miny Then miny = rmd.y
            If (rmd.x + rmd.ancho) > MinWidth Then MinWidth = rmd.x + rmd.ancho
            If (rmd.y + rmd.alto) > MinHeight Then MinHeight = rmd.y + rmd.alto

            lMesas.Add(rmd)

        Next


        '******************************************

        Dim lBarras As New List(Of RoomDesignData_Objects)
        For Each barraDisenyo In disenyoSalon.Objetos
            Dim fi_borddash As String = "none"
            ' Drops the first two characters of the stored colour before adding '#'. A named
            ' background resource replaces the plain colour.
            Dim fondohtml As String = String.Format("#{0}", barraDisenyo.ColorFondo.Substring(2))
            If Not String.IsNullOrEmpty(barraDisenyo.nombreRecursoFondo) Then
                fondohtml = ConstruirFondoHtmlStandard(_rutaRaiz, barraDisenyo.nombreRecursoFondo, "center center no-repeat")
            End If

            ' Styles not listed keep the border type "none".
            Select Case barraDisenyo.Bordeestilo
                Case enumBordeEstilo.discontinua
                    fi_borddash = "dashed"
                Case enumBordeEstilo.puntos
                    fi_borddash = "dotted"
                Case enumBordeEstilo.dobleLinea, enumBordeEstilo.fina, enumBordeEstilo.red3d, enumBordeEstilo.solida
                    fi_borddash = "solid"
            End Select

            ' When the plan is turned, a url background is swapped for its turned counterpart.
            ' PLANTA-1 and PLANTA-2 trade places, hbarrah and gbarrav trade places, and angle tags
            ' advance one quarter (-000- to -090-, through to -270- and back to -000-). The ElseIf
            ' chain changes a name only once, where separate Ifs would carry -000- through every
            ' angle.
            If _contenedorDisenyo.bdjz AndAlso fondohtml.StartsWith("url") Then

                If fondohtml.Contains("PLANTA-1") Then
                    fondohtml = fondohtml.Replace("PLANTA-1", "PLANTA-2")
                ElseIf fondohtml.Contains("PLANTA-2") Then
                    fondohtml = fondohtml.Replace("PLANTA-2", "PLANTA-1")
                ElseIf fondohtml.Contains("hbarrah") Then
                    fondohtml = fondohtml.Replace("hbarrah", "gbarrav")
                ElseIf fondohtml.Contains("gbarrav") Then
                    fondohtml = fondohtml.Replace("gbarrav", "hbarrah")
                ElseIf fondohtml.Contains("-000-") Then
                    fondohtml = fondohtml.Replace("-000-", "-090-")
                ElseIf fondohtml.Contains("-090-") Then
                    fondohtml = fondohtml.Replace("-090-", "-180-")
                ElseIf fondohtml.Contains("-180-") Then
                    fondohtml = fondohtml.Replace("-180-", "-270-")
                ElseIf fondohtml.Contains("-270-") Then
                    fondohtml = fondohtml.Replace("-270-", "-000-")
                End If

            End If

            Dim rod As New RoomDesignData_Objects
            rod.x = barraDisenyo.X
            rod.y = barraDisenyo.Y
            rod.ancho = barraDisenyo.Width
            rod.alto = barraDisenyo.Height
            rod.colorborde = String.Format("#{0}", barraDisenyo.BordeColor.Substring(2))
            rod.anchoborde = barraDisenyo.BordeWidth
            rod.tipoborde = fi_borddash
            rod.fondohtml = fondohtml

            If rod.x < minx Then minx = rod.x
            If rod.y < miny Then miny = rod.y
            If (rod.x + rod.ancho) > MinWidth Then MinWidth = rod.x + rod.ancho
            If (rod.y + rod.alto) > MinHeight Then MinHeight = rod.y + rod.alto

            lBarras.Add(rod)

        Next

        ' Each item gets a quarter turn: new x = MinHeight − height − y, new y = old x, and width
        ' and height swap. With MinHeight 300, a 160 × 80 table at (50, 40) moves to (180, 50) and
        ' becomes 80 × 160. This needs the final MinHeight, so it runs only after both lists are
        ' complete.
        If _contenedorDisenyo.bdjz Then

            For Each miMesa In lMesas
                Dim ow = miMesa.x
                miMesa.x = MinHeight - miMesa.alto - miMesa.y
                miMesa.y = ow

                ow = miMesa.ancho
                miMesa.ancho = miMesa.alto
                miMesa.alto = ow

            Next

            For Each rod In lBarras
                Dim ow = rod.x
                rod.x = MinHeight - rod.alto - rod.y
                rod.y = ow

                ow = rod.ancho
                rod.ancho = rod.alto
                rod.alto = ow

            Next
            ' The canvas turns too, so its width and height limits swap.
            Dim ow2 As Integer = MinHeight
            MinHeight = MinWidth
            MinWidth = ow2

        End If

        '******************************************

        Dim ws = String.Empty
        ' An empty embedded image leaves rutaFondo as an empty string.
        If disenyoSalon.ImagenFondoBase64.Length > 0 Then
            ws = ConstruirFondoHtmlStandard(disenyoSalon.ImagenFondoBase64, "0 0 repeat")
        End If

        ' The other colours drop their first two characters, but the background colour moves them
        ' to the end, so "AABBCCDD" becomes "#BBCCDDAA". The reported size adds minx and miny,
        ' which are 0 or negative, to the far edges.
        salida.DesignData = New RoomDesignData With {
            .descripcion = disenyoSalon.Descripcion,
            .numSalon = disenyoSalon.Id,
            .strColorComprobante = String.Format("#{0}", disenyoSalon.ColorComprobante.Substring(2)),
            .strColorFacturada = String.Format("#{0}", disenyoSalon.ColorFacturada.Substring(2)),
            .strColorOcupada = String.Format("#{0}", disenyoSalon.ColorOcupada.Substring(2)),
            .strColorFondoHEX = $"#{disenyoSalon.ColorFondo.Substring(2)}{disenyoSalon.ColorFondo.Substring(0, 2)}",
            .tipoFondo = disenyoSalon.TipoFondo,
            .rutaFondo = ws,
            .girar = _contenedorDisenyo.bdjz,
            .lMesas = lMesas,
            .lObjetosDisenyo = lBarras,
            .ancho = minx + MinWidth,
            .alto = miny + MinHeight
        }

    End Sub

End Class
