' Builds a print-layout designer form for a layout mask: ReservasTicketAbono gets the general
' designer and every other mask gets the ticket designer. Both receive a factory whose test lookup
' returns Nothing, so neither designer is supplied with sample tests.
Imports CapaUtil
Imports CapaUtil.ClsPruebaDeDisenyos


Public Class ClsGeneradorDisenyadoresImpresion

	Public Shared Function GenerarDisenyador(mask As zModImpresionDeclaracions.enumMascaraNombreDisenyo) As Form
		Dim d As Form
		If mask = zModImpresionDeclaracions.enumMascaraNombreDisenyo.ReservasTicketAbono Then
			d = CapaUtil.FormDisenyo.DameNuevoForm(mask, "555", False, False, PruebasFactoryNULL.getFactory)
		Else
			d = CapaUtil.FormDisenyoTickets.DameNuevoForm(mask, "555", PruebasFactoryNULL.getFactory)
		End If
		Return d
	End Function


	Public Class PruebasFactoryNULL
		Inherits CapaUtil.ClsPruebaDeDisenyos.PruebasFactory

		Protected Sub New()
		End Sub

		Public Shared ReadOnly Property getFactory As CapaUtil.ClsPruebaDeDisenyos.PruebasFactory
			Get
				Return New PruebasFactoryNULL()
			End Get
		End Property

		''' <summary>
		''' Returns Nothing for every mask, so any designer built with this factory has no test
		''' data.
		''' </summary>
		Public Overrides Function DamePruebas(mask As zModImpresionDeclaracions.enumMascaraNombreDisenyo) As ClsPruebaDeDisenyos.PruebaDisenyo
			Return Nothing
		End Function

	End Class
End Class
