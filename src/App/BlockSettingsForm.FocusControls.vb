Imports CapaUtil

Partial Class BlockSettingsForm
    Inherits CapaUtil.zFormBase
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Registers every input control of the screen with the given focus helper, in on-screen block
    ''' order. Each numeric editor is passed TipoRes.Numerico and each text, check or option editor
    ''' TipoRes.Ninguna. The last two arguments are always Nothing. A control added to the form but
    ''' not listed here is not registered. Totals depend on the flags: 124 controls without the
    ''' Jalsavelnda flag and 141 when Resto is also set; with Jalsavelnda, 52, or 69 with Resto.
    ''' </summary>
    Private Sub RegisterControls(ByVal foco As CapaUtil.zClsFoco)
' Registered in every variant and always first, ahead of any record-type block.
foco.Add(CodigoTellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			' Record type 1 is left out when the Jalsavelnda flag is set. Its 17 controls are then
			' skipped entirely, so type 2 is registered straight after the code editor.
			If Not FeatureFlags.ES_CustomerJalsavelnda() Then
' Type 1 opens with its text editor and position check on one line; Add calls joined by a colon
' run left to right, exactly like two separate statements, so the text editor is registered before
' the check.
foco.Add(TextEditor1, zModTipos.TipoRes.Ninguna, Nothing, Nothing):foco.Add(Posicion1TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' IniA1 is the first of four numeric editors, followed by NumericEditor1 to 3, that
			' sit between the position check and the separator pair. Type 7 names the same four
			' slots IniA, FinA, IniB and FinB.
			foco.Add(IniA1TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor1, zModTipos.TipoRes.Numerico, Nothing, Nothing):foco.Add(NumericEditor2, zModTipos.TipoRes.Numerico, Nothing, Nothing):foco.Add(NumericEditor3, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			' Every record type block in this method registers its separator check first and its
			' separator text editor straight after it.
			foco.Add(SeparadoresTellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing):foco.Add(SeparadorTellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' NumericEditor4 and 5 fill the field pair that types 2, 7, 8 and 9 name CampoA and
			' CampoB. CheckEditor1 then takes the eleventh slot, where types 3, 5 and 6 have a
			' Registros check.
			foco.Add(NumericEditor4, zModTipos.TipoRes.Numerico, Nothing, Nothing):foco.Add(NumericEditor5, zModTipos.TipoRes.Numerico, Nothing, Nothing):foco.Add(CheckEditor1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' The block-line count editor is the twelfth of seventeen controls in each 17-control
			' block. For example, in type 1 it comes after TextEditor1, Posicion1, four numeric
			' editors, the separator pair, two field editors and CheckEditor1, which makes 11
			' before it.
			foco.Add(NLineasBloqueTellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor6, zModTipos.TipoRes.Numerico, Nothing, Nothing):foco.Add(NumericEditor7, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			' OptionEditorA is registered as Ninguna, like the named Accion option editors; only
			' numeric editors receive Numerico anywhere in this method.
			foco.Add(OptionEditorA, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Rapport1TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' TextEditor2 is the seventeenth control of type 1. The calls across these lines add
			' up as 2 + 1 + 3 + 2 + 3 + 1 + 2 + 1 + 1 + 1 = 17.
			foco.Add(TextEditor2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
End If
' Record type 2 is registered in every variant. It has the same 17-control layout as types 1, 3, 5
' and 6, but some of its editors have generic names.
foco.Add(TextEditor3, zModTipos.TipoRes.Ninguna, Nothing, Nothing):foco.Add(CheckEditor2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(NumericEditor8, zModTipos.TipoRes.Numerico, Nothing, Nothing):foco.Add(NumericEditor9, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			' IniB2 is the third of the four range editors NumericEditor8, NumericEditor9, IniB2
			' and NumericEditor10, matching the IniA, FinA, IniB, FinB order of type 7.
			foco.Add(IniB2TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor10, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(CheckEditor3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Separador2TellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' CampoA2 and NumericEditor11 form the field pair. CheckEditor4 then fills the slot
			' that type 7 fills with CheckEditorC.
			foco.Add(CampoA2TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor11, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(CheckEditor4, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(NLineasBloque2TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor12, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			' NumericEditor12, registered just before this line, holds the slot that type 7 names
			' LineaA7, so LineaB2 lines up with LineaB7.
			foco.Add(LineaB2TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Accion2TellaNoEditorOption, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Rapport2TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' TextEditor4 closes type 2. At this point the running total is 35 (1 + 17 + 17)
			' without the Jalsavelnda flag, and 18 (1 + 17) with it.
			foco.Add(TextEditor4, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

' Types 3 to 6 use the same flag test as type 1, so they are present or absent together. In the
' variant with that flag set, type 7 follows type 2 directly. This section adds 72 controls, not 4
' × 17: type 4 registers 21, with extra numeric editors between its position and separator
' controls and a third line editor.
If Not FeatureFlags.ES_CustomerJalsavelnda() Then
' Type 3 opens with TextEditor5 and CheckEditor5, generic names in the slots that type 4 fills
' with TextEditor7 and Posicion4.
foco.Add(TextEditor5, zModTipos.TipoRes.Ninguna, Nothing, Nothing):foco.Add(CheckEditor5, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(NumericEditor13, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			' The range run of type 3 is NumericEditor13, FinA3, NumericEditor14 and FinB3, so the
			' generic editors stand in the IniA and IniB slots.
			foco.Add(FinA3TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor14, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(FinB3TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Separadores3TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Separador3TellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(NumericEditor15, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(CampoB3TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			' Registros3 is the eleventh control of type 3 and is registered directly before its
			' block-line count editor.
			foco.Add(Registros3TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(NLineasBloque3TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor16, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(LineaB3TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Accion3TellaNoEditorOption, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Rapport3TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' This line spans two blocks. TextEditor6 is the seventeenth and last control of type
			' 3, which brings the total to 52, and TextEditor7 is the first control of type 4.
			foco.Add(TextEditor6, zModTipos.TipoRes.Ninguna, Nothing, Nothing):foco.Add(TextEditor7, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Posicion4TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(IniA4TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(FinA4TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			' Counting IniA4 and FinA4, NumericEditor17 to 20 make six numeric editors between
			' Posicion4 and the separator check, two more than the four in the other blocks.
			foco.Add(NumericEditor17, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor18, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor19, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor20, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Separadores4TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Separador4TellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(NumericEditor21, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(CampoB4TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			' NumericEditor22 falls between CampoB4 and CheckEditor6; no other block registers a
			' numeric editor between its field pair and its eleventh-slot check.
			foco.Add(NumericEditor22, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(CheckEditor6, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(NLineasBloque4TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(LineaA4TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor23, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			' LineaC4 follows LineaA4 and NumericEditor23, which gives type 4 a third line editor.
			' With the two extra range editors and NumericEditor22, this accounts for its 21
			' controls.
			foco.Add(LineaC4TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Accion4TellaNoEditorOption, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Rapport4TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' TextEditor8 closes type 4, bringing the running total to 52 + 21 = 73. TextEditor9
			' opens type 5.
			foco.Add(TextEditor8, zModTipos.TipoRes.Ninguna, Nothing, Nothing):foco.Add(TextEditor9, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Posicion5TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(NumericEditor24, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(FinA5TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(NumericEditor25, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(FinB5TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Separadores5TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Separador5TellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(CampoA5TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Field5NumericEditorA, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Registros5TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(NLineasBloque5TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			' Field5NumericEditorB sits in the LineaA slot between the block-line count and
			' LineaB5, following the layout of type 7.
			foco.Add(Field5NumericEditorB, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(LineaB5TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Accion5TellaNoEditorOption, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Rapport5TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' Field5TextEditorA ends type 5, bringing the total to 90. Field5TextEditorB is the
			' first control of type 6.
			foco.Add(Field5TextEditorA, zModTipos.TipoRes.Ninguna, Nothing, Nothing):foco.Add(Field5TextEditorB, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Posicion6TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(IniA6TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(FinA6TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Field6NumericEditorA, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Field6NumericEditorB, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Separadores6TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Separador6TellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(CampoA6TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Field6NumericEditorC, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Registros6TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(NLineasBloque6TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Field6NumericEditorD, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(LineaB6TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(Accion6TellaNoEditorOption, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Rapport6TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' Field6TextEditorB closes type 6, so 107 controls (35 + 72) are registered before
			' type 7 begins.
			foco.Add(Field6TextEditorB, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
End If
' Record type 7 is registered in every variant. It comes after types 2 to 6 and before the
' flag-dependent types 8 and 9.
foco.Add(FirstTextEditor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' CheckEditorA fills the position-check slot. This block names every one of its range,
			' field and line editors, so its layout is the one the other blocks are compared
			' against slot by slot.
			foco.Add(CheckEditorA, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(IniA7TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(FinA7TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(IniB7TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(FinB7TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(CheckEditorB, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Separador7TellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(CampoA7TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(CampoB7TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(CheckEditorC, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(NLineasBloque7TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(LineaA7TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(LineaB7TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
			foco.Add(OptionEditorB, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			foco.Add(Rapport7TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' After FicheroRapport7 the total is 124 without the Jalsavelnda flag and 52 with it;
			' nothing more is added when the Resto flag is off.
			foco.Add(FicheroRapport7TellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			' Record type 8 is registered only in the Jalsavelnda variant, the reverse of the test
			' guarding types 1 and 3 to 6. The two variants therefore never share those blocks.
			If FeatureFlags.ES_CustomerJalsavelnda() Then
				' The flag function is called again here instead of reusing an earlier result.
				' Types 8 and 1, 3 to 6 stay exclusive only while it returns the same value
				' throughout this Sub.
				foco.Add(ItemTextEditor01, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(Posicion8TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(ItemNumericEditor01, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(FinA8TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(IniB8TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(FinB8TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				' SecondCheckEditor, in the separator-check slot, is registered before
				' FirstCheckEditor, in the eleventh slot, so the numbering in these names does not
				' follow registration order.
				foco.Add(SecondCheckEditor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(Separador8TellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(CampoA8TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(CampoB8TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(FirstCheckEditor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(NLineasBloque8TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(LineaA8TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(LineaB8TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(FirstOptionEditor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(Rapport8TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(FicheroRapport8TellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			End If
			' This flag is tested on its own, not nested under the one above, so record type 9 can
			' be registered alongside type 8 or alongside types 1 and 3 to 6. Its 17 controls
			' follow type 7 or type 8, whichever was registered last.
			If FeatureFlags.ES_CustomerJalsavelnda_Resto() Then
				' The layout of type 9 matches type 7 slot for slot: WidthNumericEditor takes the
				' IniA slot, SeparatorCheck the separator check and ItemCheckEditor03 the eleventh
				' slot.
				foco.Add(FilePathTextEditor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(Posicion9TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(WidthNumericEditor, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(FinA9TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(IniB9TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(FinB9TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(SeparatorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(Separador9TellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(CampoA9TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(CampoB9TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(ItemCheckEditor03, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(NLineasBloque9TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(LineaA9TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(LineaB9TellaNoEditorNumerico, zModTipos.TipoRes.Numerico, Nothing, Nothing)
				foco.Add(SecondOptionEditor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				foco.Add(Rapport9TellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
				' FicheroRapport9 is the last control this method registers. The 17 controls of
				' type 9 account for the difference between 124 and 141, and between 52 and 69.
				foco.Add(FicheroRapport9TellaNoEditorTexto, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
			End If
End Sub

#End Region

End Class
