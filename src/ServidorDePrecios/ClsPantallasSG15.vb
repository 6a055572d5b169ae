' Lays out each kind of price-check screen by turning a product description, prices and offer
' figures into a fixed sequence of display commands. Every screen method starts by clearing the
' display. Most then use font 1 for the prominent figures and font 0 for the description and
' secondary lines, placing text either by absolute alignment or at a text row set with
' PosicionarTexto. Nothing is sent from here: commands accumulate in the shared IComandosPantalla
' instance, and the caller collects them with ObtenerBufferComandos after the screen method
' returns. Every price goes through bDecPrecioParaTotal and is followed by the currency string
' given at construction.
Imports CapaUtil.ModTiposTpv
Imports CapaUtil.zDecimales

Public Class ClsPantallasSG15
	Implements IPantallas

	''' <summary>
	''' Command builder shared with the caller. Screen methods only append to it, so the caller
	''' reads the queued commands once a screen method has returned.
	''' </summary>
	Dim mCmd As IComandosPantalla
	''' <summary>
	''' Appended after every price with a separating space, so a formatted price P with currency "€"
	''' reads "P €".
	''' </summary>
	Dim mCadenaMoneda As String

	Sub New(Cmd As IComandosPantalla, CadenaMoneda As String)
		mCmd = Cmd
		mCadenaMoneda = CadenaMoneda
	End Sub

	Public Sub Mensaje(Msg As String) Implements IPantallas.Mensaje

		' Font 0 with centre-centre alignment puts the whole message in the middle of the cleared
		' screen. ComandosSG15Plus cuts aligned texts to 75 characters.
		mCmd.BorrarPantalla()
		mCmd.AplicarFuentePorId(0)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.CentradoCentrado, Msg)
	End Sub

	Public Sub Oferta1Dto(DescripcionPlu As String, PrecioAntesOferta As Decimal, Dto As Decimal, PrecioConDto As Decimal) Implements IPantallas.Oferta1Dto

		mCmd.BorrarPantalla()
		' The discount and discounted price are queued after the font 1 command and before the
		' switch to font 0. Because commands keep call order, the large figures and the small
		' description and previous-price lines each follow their own font command.
		mCmd.AplicarFuentePorId(1)
		' The "#.##" pattern drops trailing zeros and a zero integer part. A discount of 15 shows
		' "15% Dto.", 12.5 shows "12.5% Dto." with the current culture's separator, and 0 shows "%
		' Dto.".
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.CentradoCentrado, $"{Dto:#.##}% Dto.")
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.InferiorDerecha, $"{bDecPrecioParaTotal(PrecioConDto)} {mCadenaMoneda}")
		mCmd.AplicarFuentePorId(0)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.SuperiorIzquierda, DescripcionPlu)
		' Column 0, row 1 puts the pre-offer price on the text line under the description, which
		' is drawn top-left.
		mCmd.PosicionarTexto(0, 1)
		mCmd.Texto($"Antes: {bDecPrecioParaTotal(PrecioAntesOferta)} {mCadenaMoneda}")
	End Sub

	Public Sub Oferta1Precio(DescripcionPlu As String, PrecioAntesOferta As Decimal, PrecioOferta As Decimal) Implements IPantallas.Oferta1Precio

		mCmd.BorrarPantalla()
		mCmd.AplicarFuentePorId(1)
		' Unlike Oferta1Dto there is no centred discount line. The offer price is labelled
		' "Ahora", and the old price still goes on row 1.
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.InferiorDerecha, $"Ahora {bDecPrecioParaTotal(PrecioOferta)} {mCadenaMoneda}")
		mCmd.AplicarFuentePorId(0)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.SuperiorIzquierda, DescripcionPlu)
		mCmd.PosicionarTexto(0, 1)
		mCmd.Texto($"Antes: {bDecPrecioParaTotal(PrecioAntesOferta)} {mCadenaMoneda}")
	End Sub

	Public Sub Oferta2(DescripcionPlu As String, Precio As Decimal, Cada_x_uds As Decimal, DescripcionRegalo As String, UnidadesRegaladas As Decimal) Implements IPantallas.Oferta2

		mCmd.BorrarPantalla()
		mCmd.AplicarFuentePorId(1)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.InferiorDerecha, $"{bDecPrecioParaTotal(Precio)} {mCadenaMoneda}")
		mCmd.AplicarFuentePorId(0)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.SuperiorIzquierda, DescripcionPlu)
		' The "Si compra N Uds" line on row 1 appears only for multi-unit offers. With Cada_x_uds
		' of 1 or less, row 1 stays empty and only the gift line on row 2 is shown.
		If Cada_x_uds > 1 Then
			mCmd.PosicionarTexto(0, 1)
			' Convert.ToInt32 rounds decimals to the nearest integer with halves to even, so 2.5
			' shows 2 and 3.5 shows 4.
			mCmd.Texto($"Si compra {Convert.ToInt32(Cada_x_uds)} Uds")
		End If
		mCmd.PosicionarTexto(0, 2)
		mCmd.Texto($"REGALO {Convert.ToInt32(UnidadesRegaladas)}x {DescripcionRegalo} ")

	End Sub

	Public Sub Oferta3(DescripcionPlu As String, PrecioPrimeras As Decimal, PrecioSiguientes As Decimal, PrimerasUds As Decimal, SiguientesUds As Decimal) Implements IPantallas.Oferta3

		mCmd.BorrarPantalla()
		' Font 0 comes first here because the description and the first-tier line on row 1 are
		' small text. Font 1 is used only for the bottom-right line about the following units.
		mCmd.AplicarFuentePorId(0)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.SuperiorIzquierda, DescripcionPlu)
		mCmd.PosicionarTexto(0, 1)
		mCmd.Texto($"{Convert.ToInt32(PrimerasUds)} Uds a {bDecPrecioParaTotal(PrecioPrimeras)} {mCadenaMoneda} ")
		mCmd.AplicarFuentePorId(1)
		' With PrimerasUds 3 and SiguientesUds 3, row 1 reads "3 Uds a P1 €" and the bottom-right
		' line reads "Más de 3 a P2 €".
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.InferiorDerecha, $"Más de {Convert.ToInt32(SiguientesUds)} a {bDecPrecioParaTotal(PrecioSiguientes)} {mCadenaMoneda} ")

	End Sub

	Public Sub Oferta4(DescripcionPlu As String, Precio As Decimal, Cada_x_uds As Decimal, PrecioUConjunto As Decimal) Implements IPantallas.Oferta4
		mCmd.BorrarPantalla()
		mCmd.AplicarFuentePorId(1)
		' The "/u" suffix shows PrecioUConjunto as a per-unit pack price at centre-left, while the
		' regular Precio goes bottom-right.
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.CentradoIzquierda, $"{Convert.ToInt32(Cada_x_uds)} Uds a {bDecPrecioParaTotal(PrecioUConjunto)} {mCadenaMoneda}/u ")
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.InferiorDerecha, $"{bDecPrecioParaTotal(Precio)} {mCadenaMoneda} ")
		mCmd.AplicarFuentePorId(0)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.SuperiorIzquierda, DescripcionPlu)
	End Sub

	Public Sub PLUPuntos(DescripcionPLU As String, Precio As Decimal, PuntosExtra As Decimal, Uds_Alternativo As Decimal) Implements IPantallas.PLUPuntos
		mCmd.BorrarPantalla()
		mCmd.AplicarFuentePorId(1)
		' The "0.##" pattern keeps a leading zero, unlike the discount format. Zero points show "0
		' Puntos Extra" and 2.5 shows "2.5 Puntos Extra".
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.CentradoIzquierda, $"{PuntosExtra:0.##} Puntos Extra")
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.InferiorDerecha, $"{bDecPrecioParaTotal(Precio)} {mCadenaMoneda} ")
		mCmd.AplicarFuentePorId(0)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.SuperiorIzquierda, DescripcionPLU)
	End Sub

	Public Sub PLUPuntosTYC(DescripcionPLU As String, Precio As Decimal, PuntosExtra As Decimal, TYC As TallaColorCopa) Implements IPantallas.PLUPuntosTYC


		mCmd.BorrarPantalla()
		mCmd.AplicarFuentePorId(1)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.CentradoIzquierda, $"{PuntosExtra:0.##} Puntos Extra")
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.InferiorDerecha, $"{bDecPrecioParaTotal(Precio)} {mCadenaMoneda} ")
		mCmd.AplicarFuentePorId(0)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.SuperiorIzquierda, DescripcionPLU)
		' Same layout as PLUPuntos, plus the TYC.CadenaTyCConsultaPrecioStock string on row 1.
		mCmd.PosicionarTexto(0, 1)
		mCmd.Texto(TYC.CadenaTyCConsultaPrecioStock)

	End Sub

	Public Sub PLUSimple(DescripcionPLU As String, Precio As Decimal, Uds_Alternativo As Decimal) Implements IPantallas.PLUSimple

		mCmd.BorrarPantalla()
		mCmd.AplicarFuentePorId(0)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.SuperiorIzquierda, DescripcionPLU)
		mCmd.AplicarFuentePorId(1)
		' The units line and the "/u" price suffix appear only when Uds_Alternativo exceeds 1. A
		' value of 6 shows "6 Uds" and "P €/u", while 1 or 0 shows the plain price.
		If Uds_Alternativo > 1 Then
			mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.CentradoIzquierda, $"{Uds_Alternativo:#.##} Uds")
			mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.InferiorDerecha, $"{bDecPrecioParaTotal(Precio)} {mCadenaMoneda}/u ")
		Else
			mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.InferiorDerecha, $"{bDecPrecioParaTotal(Precio)} {mCadenaMoneda} ")
		End If
	End Sub

	Public Sub PLUSimpleTYC(DescripcionPLU As String, Precio As Decimal, TYC As TallaColorCopa) Implements IPantallas.PLUSimpleTYC

		mCmd.BorrarPantalla()
		mCmd.AplicarFuentePorId(1)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.InferiorDerecha, $"{bDecPrecioParaTotal(Precio)} {mCadenaMoneda} ")
		mCmd.AplicarFuentePorId(0)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.SuperiorIzquierda, DescripcionPLU)
		' The TYC string is queued directly after the description command, with no PosicionarTexto
		' before it.
		mCmd.Texto(TYC.CadenaTyCConsultaPrecioStock)
	End Sub

	Public Sub Rebajas(DescripcionPlu As String, Precio As Decimal, Dto As Decimal, PrecioConDto As Decimal) Implements IPantallas.Rebajas
		' Reuses the Oferta1Dto screen, showing Precio as the "Antes:" price.
		Oferta1Dto(DescripcionPlu, Precio, Dto, PrecioConDto)
	End Sub

	Public Sub RebajasTYC(DescripcionPlu As String, Precio As Decimal, Dto As Decimal, PrecioConDto As Decimal, TYC As TallaColorCopa) Implements IPantallas.RebajasTYC

		mCmd.BorrarPantalla()
		mCmd.AplicarFuentePorId(1)
		' Matches Oferta1Dto except that the label has no trailing period and row 1 carries the
		' TYC string instead of the previous price, so Precio itself is not drawn.
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.CentradoCentrado, $"{Dto:#.##}% Dto")
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.InferiorDerecha, $"{bDecPrecioParaTotal(PrecioConDto)} {mCadenaMoneda}")
		mCmd.AplicarFuentePorId(0)
		mCmd.TextoAlineacionAbsoluto(IComandosPantalla.enumAlineacionAbsoluta.SuperiorIzquierda, DescripcionPlu)
		mCmd.PosicionarTexto(0, 1)
		mCmd.Texto(TYC.CadenaTyCConsultaPrecioStock)
	End Sub

End Class
