Imports CapaUtil
Imports Traducs

Partial Public Class HeaderFieldValidator2
    Inherits Global.CapaUtil.zMantenimiento


    ''' <summary>
    ''' Validates one header column of the import setup. Each rule group below uses one translated
    ''' message and is repeated for import files 1 to 9. File 4 alone has a third field (C) and gets
    ''' extra range, overlap and line checks. The columns for file 1 keep the file number only on
    ''' Fichero1, Posicion1, IniA1, CampoA1, LineaA1 and similar names. Its Separadores, Separador,
    ''' Registros, NLineasBloque and FicheroRapport columns have no number, so the name lists must
    ''' follow that pattern.
    ''' </summary>
    Protected Overrides Sub ValidarCampoCabecera(ByRef oColumna As DataColumn, ByRef odr As DataRow, ByRef oValor As Object, ByRef sError As String)
        ' seccion holds the translated text of the rule group being checked and is passed to every
        ' PuedoValidar call in that group, together with the row, the column and the names of the
        ' columns the rule reads. It is overwritten before each later group, so a block moved into
        ' another group picks up that group's message.
        Dim seccion As String = Traduc(6402)
        ' A file name that is not blank must have at least one format flag set. A file with no
        ' flag also fails the exactly-one rule under message 6404, so that case trips both
        ' messages.
        If PuedoValidar(odr, oColumna, seccion, {"Fichero1", "Posicion1", "Separadores", "Registros"}) Then
            ' AndAlso and And share one precedence level and group left to right, so this reads as
            ' ((name not blank AndAlso Not Posicion1) And Not Separadores) And Not Registros. A
            ' blank name skips only the Posicion1 read, and the whole test is then False. Example:
            ' Fichero1 = "a.txt" with all three flags False gives True, so the error is raised.
            If ahwk.Fichero1.Trim <> "" AndAlso Not ahwk.Posicion1 And Not ahwk.Separadores And Not ahwk.Registros Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero2", "Posicion2", "Separadores2", "Registros2"}) Then
            ' Trim makes a name of only spaces count as blank, so this rule does not fire for it.
            ' The blank-name case falls to the 6403 group below, which then requires every flag to
            ' be off.
            If ahwk.Fichero2.Trim <> "" AndAlso Not ahwk.Posicion2 And Not ahwk.Separadores2 And Not ahwk.Registros2 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero3", "Posicion3", "Separadores3", "Registros3"}) Then
            If ahwk.Fichero3.Trim <> "" AndAlso Not ahwk.Posicion3 And Not ahwk.Separadores3 And Not ahwk.Registros3 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero4", "Posicion4", "Separadores4", "Registros4"}) Then
            ' File 4 is tested here exactly like the other files. Its third field only changes the
            ' position, field and line groups further down.
            If ahwk.Fichero4.Trim <> "" AndAlso Not ahwk.Posicion4 And Not ahwk.Separadores4 And Not ahwk.Registros4 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero5", "Posicion5", "Separadores5", "Registros5"}) Then
            If ahwk.Fichero5.Trim <> "" AndAlso Not ahwk.Posicion5 And Not ahwk.Separadores5 And Not ahwk.Registros5 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero6", "Posicion6", "Separadores6", "Registros6"}) Then
            If ahwk.Fichero6.Trim <> "" AndAlso Not ahwk.Posicion6 And Not ahwk.Separadores6 And Not ahwk.Registros6 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero7", "Posicion7", "Separadores7", "Registros7"}) Then
            If ahwk.Fichero7.Trim <> "" AndAlso Not ahwk.Posicion7 And Not ahwk.Separadores7 And Not ahwk.Registros7 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero8", "Posicion8", "Separadores8", "Registros8"}) Then
            If ahwk.Fichero8.Trim <> "" AndAlso Not ahwk.Posicion8 And Not ahwk.Separadores8 And Not ahwk.Registros8 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero9", "Posicion9", "Separadores9", "Registros9"}) Then
            ' No loop runs over the file numbers, so each file's rule exists only as its own block
            ' with its own column list. Here that ends at file 9.
            If ahwk.Fichero9.Trim <> "" AndAlso Not ahwk.Posicion9 And Not ahwk.Separadores9 And Not ahwk.Registros9 Then ActivaError("")
        End If

        ' This is the reverse rule: a format flag set on a blank file name is an error. Together
        ' with the previous group, a file name and a format flag are always filled in together.
        seccion = Traduc(6403)
        If PuedoValidar(odr, oColumna, seccion, {"Fichero1", "Posicion1", "Separadores", "Registros"}) Then
            ' And is used here, not AndAlso, so Trim runs and all three flags are read on every
            ' call. The parentheses keep the Or terms together. Without them, And would bind to
            ' Posicion1 alone, and a set Separadores or Registros would raise the error even when
            ' a file name is given.
            If ahwk.Fichero1.Trim = "" And (ahwk.Posicion1 Or ahwk.Separadores Or ahwk.Registros) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero2", "Posicion2", "Separadores2", "Registros2"}) Then
            ' Example for file 2: Fichero2 = "   " with Registros2 = True gives an error, because
            ' the trimmed name is empty and one flag is on. With all flags False nothing is
            ' raised, so an empty file slot must have every flag cleared.
            If ahwk.Fichero2.Trim = "" And (ahwk.Posicion2 Or ahwk.Separadores2 Or ahwk.Registros2) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero3", "Posicion3", "Separadores3", "Registros3"}) Then
            If ahwk.Fichero3.Trim = "" And (ahwk.Posicion3 Or ahwk.Separadores3 Or ahwk.Registros3) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero4", "Posicion4", "Separadores4", "Registros4"}) Then
            If ahwk.Fichero4.Trim = "" And (ahwk.Posicion4 Or ahwk.Separadores4 Or ahwk.Registros4) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero5", "Posicion5", "Separadores5", "Registros5"}) Then
            If ahwk.Fichero5.Trim = "" And (ahwk.Posicion5 Or ahwk.Separadores5 Or ahwk.Registros5) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero6", "Posicion6", "Separadores6", "Registros6"}) Then
            If ahwk.Fichero6.Trim = "" And (ahwk.Posicion6 Or ahwk.Separadores6 Or ahwk.Registros6) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero7", "Posicion7", "Separadores7", "Registros7"}) Then
            If ahwk.Fichero7.Trim = "" And (ahwk.Posicion7 Or ahwk.Separadores7 Or ahwk.Registros7) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero8", "Posicion8", "Separadores8", "Registros8"}) Then
            If ahwk.Fichero8.Trim = "" And (ahwk.Posicion8 Or ahwk.Separadores8 Or ahwk.Registros8) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero9", "Posicion9", "Separadores9", "Registros9"}) Then
            ' This group and 6402 both use Trim, so they agree on what a blank name is. A name of
            ' only spaces with no flags set passes both groups and also passes 6404.
            If ahwk.Fichero9.Trim = "" And (ahwk.Posicion9 Or ahwk.Separadores9 Or ahwk.Registros9) Then ActivaError("")
        End If

        ' Once a file name is given, exactly one of Posicion, Separadores and Registros may be
        ' true. Not binds tighter than And, and And tighter than Or, so each line is one of the
        ' three one-hot cases. Example: Posicion1 and Separadores both true makes all three terms
        ' false, so the error is raised.
        seccion = Traduc(6404)
        ' Worked cases: only Posicion1 True makes the first term True, Not turns it False, and no
        ' error follows. All three True or all three False leave every term False, so Not gives
        ' True and the error is raised.
        If PuedoValidar(odr, oColumna, seccion, {"Fichero1", "Posicion1", "Separadores", "Registros"}) Then
            ' The right side uses And, so the flags are read even when the file name is blank.
            ' With Boolean operands the result is the same as with AndAlso.
            If ahwk.Fichero1.Trim <> "" And Not (ahwk.Posicion1 And Not ahwk.Separadores And Not ahwk.Registros Or
                                                 Not ahwk.Posicion1 And ahwk.Separadores And Not ahwk.Registros Or
                                                 Not ahwk.Posicion1 And Not ahwk.Separadores And ahwk.Registros) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero2", "Posicion2", "Separadores2", "Registros2"}) Then
            If ahwk.Fichero2.Trim <> "" And Not (ahwk.Posicion2 And Not ahwk.Separadores2 And Not ahwk.Registros2 Or
                                                 Not ahwk.Posicion2 And ahwk.Separadores2 And Not ahwk.Registros2 Or
                                                 Not ahwk.Posicion2 And Not ahwk.Separadores2 And ahwk.Registros2) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero3", "Posicion3", "Separadores3", "Registros3"}) Then
            If ahwk.Fichero3.Trim <> "" And Not (ahwk.Posicion3 And Not ahwk.Separadores3 And Not ahwk.Registros3 Or
                                                 Not ahwk.Posicion3 And ahwk.Separadores3 And Not ahwk.Registros3 Or
                                                 Not ahwk.Posicion3 And Not ahwk.Separadores3 And ahwk.Registros3) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero4", "Posicion4", "Separadores4", "Registros4"}) Then
            ' File 4 has the same three-way choice of format. Its extra field C does not add a
            ' fourth flag.
            If ahwk.Fichero4.Trim <> "" And Not (ahwk.Posicion4 And Not ahwk.Separadores4 And Not ahwk.Registros4 Or
                                                 Not ahwk.Posicion4 And ahwk.Separadores4 And Not ahwk.Registros4 Or
                                                 Not ahwk.Posicion4 And Not ahwk.Separadores4 And ahwk.Registros4) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero5", "Posicion5", "Separadores5", "Registros5"}) Then
            If ahwk.Fichero5.Trim <> "" And Not (ahwk.Posicion5 And Not ahwk.Separadores5 And Not ahwk.Registros5 Or
                                                 Not ahwk.Posicion5 And ahwk.Separadores5 And Not ahwk.Registros5 Or
                                                 Not ahwk.Posicion5 And Not ahwk.Separadores5 And ahwk.Registros5) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero6", "Posicion6", "Separadores6", "Registros6"}) Then
            If ahwk.Fichero6.Trim <> "" And Not (ahwk.Posicion6 And Not ahwk.Separadores6 And Not ahwk.Registros6 Or
                                                 Not ahwk.Posicion6 And ahwk.Separadores6 And Not ahwk.Registros6 Or
                                                 Not ahwk.Posicion6 And Not ahwk.Separadores6 And ahwk.Registros6) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero7", "Posicion7", "Separadores7", "Registros7"}) Then
            If ahwk.Fichero7.Trim <> "" And Not (ahwk.Posicion7 And Not ahwk.Separadores7 And Not ahwk.Registros7 Or
                                                 Not ahwk.Posicion7 And ahwk.Separadores7 And Not ahwk.Registros7 Or
                                                 Not ahwk.Posicion7 And Not ahwk.Separadores7 And ahwk.Registros7) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero8", "Posicion8", "Separadores8", "Registros8"}) Then
            If ahwk.Fichero8.Trim <> "" And Not (ahwk.Posicion8 And Not ahwk.Separadores8 And Not ahwk.Registros8 Or
                                                 Not ahwk.Posicion8 And ahwk.Separadores8 And Not ahwk.Registros8 Or
                                                 Not ahwk.Posicion8 And Not ahwk.Separadores8 And ahwk.Registros8) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Fichero9", "Posicion9", "Separadores9", "Registros9"}) Then
            ' With a blank Fichero9 this test is False whatever the flags are. An empty slot is
            ' therefore governed only by the 6403 group, which asks for all of its flags to be
            ' off.
            If ahwk.Fichero9.Trim <> "" And Not (ahwk.Posicion9 And Not ahwk.Separadores9 And Not ahwk.Registros9 Or
                                                 Not ahwk.Posicion9 And ahwk.Separadores9 And Not ahwk.Registros9 Or
                                                 Not ahwk.Posicion9 And Not ahwk.Separadores9 And ahwk.Registros9) Then ActivaError("")
        End If

        ' In fixed-position mode every start and end position must be 1 or more, which makes
        ' positions 1-based. File 4 also checks its third range, C.
        seccion = Traduc(6405)
        ' Posicion1 is joined with And, so all four comparisons are evaluated even when
        ' fixed-position mode is off, but the result is then False. A file in separator or record
        ' mode may therefore leave its positions at 0. Example: Posicion1 True with IniA1 = 1,
        ' FinA1 = 10 and IniB1 = 0 fails on IniB1.
        If PuedoValidar(odr, oColumna, seccion, {"Posicion1", "IniA1", "FinA1", "IniB1", "FinB1"}) Then
            If ahwk.Posicion1 And (ahwk.IniA1 <= 0 Or ahwk.FinA1 <= 0 Or ahwk.IniB1 <= 0 Or ahwk.FinB1 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion2", "IniA2", "FinA2", "IniB2", "FinB2"}) Then
            If ahwk.Posicion2 And (ahwk.IniA2 <= 0 Or ahwk.FinA2 <= 0 Or ahwk.IniB2 <= 0 Or ahwk.FinB2 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion3", "IniA3", "FinA3", "IniB3", "FinB3"}) Then
            If ahwk.Posicion3 And (ahwk.IniA3 <= 0 Or ahwk.FinA3 <= 0 Or ahwk.IniB3 <= 0 Or ahwk.FinB3 <= 0) Then ActivaError("")
        End If
        ' File 4 adds IniC4 and FinC4 both to the column list given to PuedoValidar and to the
        ' test. Its third range is held to the same lower bound as A and B.
        If PuedoValidar(odr, oColumna, seccion, {"Posicion4", "IniA4", "FinA4", "IniB4", "FinB4", "IniC4", "FinC4"}) Then
            If ahwk.Posicion4 And (ahwk.IniA4 <= 0 Or ahwk.FinA4 <= 0 Or ahwk.IniB4 <= 0 Or ahwk.FinB4 <= 0 Or ahwk.IniC4 <= 0 Or ahwk.FinC4 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion5", "IniA5", "FinA5", "IniB5", "FinB5"}) Then
            If ahwk.Posicion5 And (ahwk.IniA5 <= 0 Or ahwk.FinA5 <= 0 Or ahwk.IniB5 <= 0 Or ahwk.FinB5 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion6", "IniA6", "FinA6", "IniB6", "FinB6"}) Then
            If ahwk.Posicion6 And (ahwk.IniA6 <= 0 Or ahwk.FinA6 <= 0 Or ahwk.IniB6 <= 0 Or ahwk.FinB6 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion7", "IniA7", "FinA7", "IniB7", "FinB7"}) Then
            If ahwk.Posicion7 And (ahwk.IniA7 <= 0 Or ahwk.FinA7 <= 0 Or ahwk.IniB7 <= 0 Or ahwk.FinB7 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion8", "IniA8", "FinA8", "IniB8", "FinB8"}) Then
            If ahwk.Posicion8 And (ahwk.IniA8 <= 0 Or ahwk.FinA8 <= 0 Or ahwk.IniB8 <= 0 Or ahwk.FinB8 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion9", "IniA9", "FinA9", "IniB9", "FinB9"}) Then
            ' A file whose Posicion flag is off skips this group and the two groups after it. Its
            ' Ini and Fin values only come under these rules once its fixed-position flag is set.
            If ahwk.Posicion9 And (ahwk.IniA9 <= 0 Or ahwk.FinA9 <= 0 Or ahwk.IniB9 <= 0 Or ahwk.FinB9 <= 0) Then ActivaError("")
        End If

        ' Start may equal end, so a one-character field passes. Example: IniA1 = 5 and FinA1 = 5
        ' pass, while IniA1 = 6 and FinA1 = 5 fail. A range of 0 to 0 passes here but is already
        ' rejected by the previous group.
        seccion = Traduc(6406)
        ' Only the order inside each range is checked here. A does not have to come before B,
        ' because the overlap group below accepts B placed ahead of A.
        If PuedoValidar(odr, oColumna, seccion, {"Posicion1", "IniA1", "FinA1", "IniB1", "FinB1"}) Then
            ' Example: IniA1 = 1, FinA1 = 10, IniB1 = 20 and FinB1 = 15 fail on the B range, even
            ' though every value is positive and passes 6405.
            If ahwk.Posicion1 And (ahwk.IniA1 > ahwk.FinA1 Or ahwk.IniB1 > ahwk.FinB1) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion2", "IniA2", "FinA2", "IniB2", "FinB2"}) Then
            If ahwk.Posicion2 And (ahwk.IniA2 > ahwk.FinA2 Or ahwk.IniB2 > ahwk.FinB2) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion3", "IniA3", "FinA3", "IniB3", "FinB3"}) Then
            If ahwk.Posicion3 And (ahwk.IniA3 > ahwk.FinA3 Or ahwk.IniB3 > ahwk.FinB3) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion4", "IniA4", "FinA4", "IniB4", "FinB4", "IniC4", "FinC4"}) Then
            ' The three comparisons are joined by Or, so any single inverted range among A, B and
            ' C fails this block.
            If ahwk.Posicion4 And (ahwk.IniA4 > ahwk.FinA4 Or ahwk.IniB4 > ahwk.FinB4 Or ahwk.IniC4 > ahwk.FinC4) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion5", "IniA5", "FinA5", "IniB5", "FinB5"}) Then
            If ahwk.Posicion5 And (ahwk.IniA5 > ahwk.FinA5 Or ahwk.IniB5 > ahwk.FinB5) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion6", "IniA6", "FinA6", "IniB6", "FinB6"}) Then
            If ahwk.Posicion6 And (ahwk.IniA6 > ahwk.FinA6 Or ahwk.IniB6 > ahwk.FinB6) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion7", "IniA7", "FinA7", "IniB7", "FinB7"}) Then
            If ahwk.Posicion7 And (ahwk.IniA7 > ahwk.FinA7 Or ahwk.IniB7 > ahwk.FinB7) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion8", "IniA8", "FinA8", "IniB8", "FinB8"}) Then
            If ahwk.Posicion8 And (ahwk.IniA8 > ahwk.FinA8 Or ahwk.IniB8 > ahwk.FinB8) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion9", "IniA9", "FinA9", "IniB9", "FinB9"}) Then
            If ahwk.Posicion9 And (ahwk.IniA9 > ahwk.FinA9 Or ahwk.IniB9 > ahwk.FinB9) Then ActivaError("")
        End If

        ' Two ranges are disjoint only when one starts after the other ends. Because the
        ' comparisons are strict, ranges that touch also count as overlapping. Example: A = 1..10
        ' with B = 11..20 passes, but B = 10..20 fails because position 10 is shared.
        seccion = Traduc(6407)
        If PuedoValidar(odr, oColumna, seccion, {"Posicion1", "IniA1", "FinA1", "IniB1", "FinB1"}) Then
            ' B lies wholly after A when IniB1 > FinA1, or wholly before A when FinB1 < IniA1.
            ' Example: A = 20..30 with B = 1..19 passes through the second branch, so the B field
            ' may come first on the line.
            If ahwk.Posicion1 And Not (ahwk.IniB1 > ahwk.FinA1 Or ahwk.FinB1 < ahwk.IniA1) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion2", "IniA2", "FinA2", "IniB2", "FinB2"}) Then
            If ahwk.Posicion2 And Not (ahwk.IniB2 > ahwk.FinA2 Or ahwk.FinB2 < ahwk.IniA2) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion3", "IniA3", "FinA3", "IniB3", "FinB3"}) Then
            If ahwk.Posicion3 And Not (ahwk.IniB3 > ahwk.FinA3 Or ahwk.FinB3 < ahwk.IniA3) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion4", "IniA4", "FinA4", "IniB4", "FinB4", "IniC4", "FinC4"}) Then
            ' File 4 is checked pair by pair for A with B, B with C, and A with C. All three pairs
            ' are needed, because A and B can be apart while C overlaps either one.
            If ahwk.Posicion4 And Not (ahwk.IniB4 > ahwk.FinA4 Or ahwk.FinB4 < ahwk.IniA4) Then ActivaError("")
        End If
        ' B and C are compared the same way, so C must start after B ends or end before B starts.
        ' Example: A = 1..5, B = 10..15 and C = 6..9 pass all three pairs. C = 4..9 passes this
        ' B–C test but fails the A–C test below, because position 4 and position 5 lie in A.
        If PuedoValidar(odr, oColumna, seccion, {"Posicion4", "IniA4", "FinA4", "IniB4", "FinB4", "IniC4", "FinC4"}) Then
            If ahwk.Posicion4 And Not (ahwk.IniC4 > ahwk.FinB4 Or ahwk.FinC4 < ahwk.IniB4) Then ActivaError("")
        End If
        ' Each pair has its own block, its own PuedoValidar call and the same column list. One
        ' layout can therefore fail more than one of the three file 4 overlap blocks.
        If PuedoValidar(odr, oColumna, seccion, {"Posicion4", "IniA4", "FinA4", "IniB4", "FinB4", "IniC4", "FinC4"}) Then
            If ahwk.Posicion4 And Not (ahwk.IniC4 > ahwk.FinA4 Or ahwk.FinC4 < ahwk.IniA4) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion5", "IniA5", "FinA5", "IniB5", "FinB5"}) Then
            If ahwk.Posicion5 And Not (ahwk.IniB5 > ahwk.FinA5 Or ahwk.FinB5 < ahwk.IniA5) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion6", "IniA6", "FinA6", "IniB6", "FinB6"}) Then
            If ahwk.Posicion6 And Not (ahwk.IniB6 > ahwk.FinA6 Or ahwk.FinB6 < ahwk.IniA6) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion7", "IniA7", "FinA7", "IniB7", "FinB7"}) Then
            If ahwk.Posicion7 And Not (ahwk.IniB7 > ahwk.FinA7 Or ahwk.FinB7 < ahwk.IniA7) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion8", "IniA8", "FinA8", "IniB8", "FinB8"}) Then
            If ahwk.Posicion8 And Not (ahwk.IniB8 > ahwk.FinA8 Or ahwk.FinB8 < ahwk.IniA8) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Posicion9", "IniA9", "FinA9", "IniB9", "FinB9"}) Then
            If ahwk.Posicion9 And Not (ahwk.IniB9 > ahwk.FinA9 Or ahwk.FinB9 < ahwk.IniA9) Then ActivaError("")
        End If

        ' A separator made only of spaces or tabs counts as missing, because Trim leaves it empty.
        ' This means a plain space or tab cannot be configured as a separator here.
        seccion = Traduc(6408)
        If PuedoValidar(odr, oColumna, seccion, {"Separadores", "Separador"}) Then
            ' The separator is checked only when Separadores is True. Because And does not
            ' short-circuit, Separador.Trim is still evaluated in the other modes. Example:
            ' Separador = ";" passes, and Separador = "  " fails.
            If ahwk.Separadores And ahwk.Separador.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores2", "Separador2"}) Then
            If ahwk.Separadores2 And ahwk.Separador2.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores3", "Separador3"}) Then
            If ahwk.Separadores3 And ahwk.Separador3.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores4", "Separador4"}) Then
            If ahwk.Separadores4 And ahwk.Separador4.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores5", "Separador5"}) Then
            If ahwk.Separadores5 And ahwk.Separador5.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores6", "Separador6"}) Then
            If ahwk.Separadores6 And ahwk.Separador6.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores7", "Separador7"}) Then
            If ahwk.Separadores7 And ahwk.Separador7.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores8", "Separador8"}) Then
            If ahwk.Separadores8 And ahwk.Separador8.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores9", "Separador9"}) Then
            If ahwk.Separadores9 And ahwk.Separador9.Trim = "" Then ActivaError("")
        End If

        ' In separator mode, field numbers must be 1 or more, so fields are counted from 1. File 4
        ' also needs CampoC4.
        seccion = Traduc(6409)
        ' Example: Separadores True with CampoA1 = 1 and CampoB1 = 0 fails. In fixed-position or
        ' record mode the Campo values are not checked and may stay at 0.
        If PuedoValidar(odr, oColumna, seccion, {"Separadores", "CampoA1", "CampoB1"}) Then
            If ahwk.Separadores And (ahwk.CampoA1 <= 0 Or ahwk.CampoB1 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores2", "CampoA2", "CampoB2"}) Then
            If ahwk.Separadores2 And (ahwk.CampoA2 <= 0 Or ahwk.CampoB2 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores3", "CampoA3", "CampoB3"}) Then
            If ahwk.Separadores3 And (ahwk.CampoA3 <= 0 Or ahwk.CampoB3 <= 0) Then ActivaError("")
        End If
        ' File 4 needs all three field numbers to be 1 or more. In this method CampoC4 is read
        ' only by this group and by 6410, so it gets no rule beyond the lower bound and the
        ' distinctness test.
        If PuedoValidar(odr, oColumna, seccion, {"Separadores4", "CampoA4", "CampoB4", "CampoC4"}) Then
            If ahwk.Separadores4 And (ahwk.CampoA4 <= 0 Or ahwk.CampoB4 <= 0 Or ahwk.CampoC4 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores5", "CampoA5", "CampoB5"}) Then
            If ahwk.Separadores5 And (ahwk.CampoA5 <= 0 Or ahwk.CampoB5 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores6", "CampoA6", "CampoB6"}) Then
            If ahwk.Separadores6 And (ahwk.CampoA6 <= 0 Or ahwk.CampoB6 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores7", "CampoA7", "CampoB7"}) Then
            If ahwk.Separadores7 And (ahwk.CampoA7 <= 0 Or ahwk.CampoB7 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores8", "CampoA8", "CampoB8"}) Then
            If ahwk.Separadores8 And (ahwk.CampoA8 <= 0 Or ahwk.CampoB8 <= 0) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores9", "CampoA9", "CampoB9"}) Then
            If ahwk.Separadores9 And (ahwk.CampoA9 <= 0 Or ahwk.CampoB9 <= 0) Then ActivaError("")
        End If

        ' Two fields of the same file cannot take the same field number. Example: CampoA1 = 2 and
        ' CampoB1 = 2 fail. For file 4 all three pairs are compared.
        seccion = Traduc(6410)
        ' Only equality is tested, with no upper bound and no required order, so CampoA1 = 5 with
        ' CampoB1 = 2 passes. Two zero values fail both this group and 6409.
        If PuedoValidar(odr, oColumna, seccion, {"Separadores", "CampoA1", "CampoB1"}) Then
            If ahwk.Separadores And ahwk.CampoA1 = ahwk.CampoB1 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores2", "CampoA2", "CampoB2"}) Then
            If ahwk.Separadores2 And ahwk.CampoA2 = ahwk.CampoB2 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores3", "CampoA3", "CampoB3"}) Then
            If ahwk.Separadores3 And ahwk.CampoA3 = ahwk.CampoB3 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores4", "CampoA4", "CampoB4", "CampoC4"}) Then
            ' The three equality tests cover every pair of file 4 fields. Example: CampoA4 = 1,
            ' CampoB4 = 2 and CampoC4 = 1 fail on the A–C pair, even though A and B differ.
            If ahwk.Separadores4 And (ahwk.CampoA4 = ahwk.CampoB4 Or ahwk.CampoA4 = ahwk.CampoC4 Or ahwk.CampoB4 = ahwk.CampoC4) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores5", "CampoA5", "CampoB5"}) Then
            If ahwk.Separadores5 And ahwk.CampoA5 = ahwk.CampoB5 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores6", "CampoA6", "CampoB6"}) Then
            If ahwk.Separadores6 And ahwk.CampoA6 = ahwk.CampoB6 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores7", "CampoA7", "CampoB7"}) Then
            If ahwk.Separadores7 And ahwk.CampoA7 = ahwk.CampoB7 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores8", "CampoA8", "CampoB8"}) Then
            If ahwk.Separadores8 And ahwk.CampoA8 = ahwk.CampoB8 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Separadores9", "CampoA9", "CampoB9"}) Then
            If ahwk.Separadores9 And ahwk.CampoA9 = ahwk.CampoB9 Then ActivaError("")
        End If

        ' A multi-line record needs at least as many lines as it has fields: 2 for most files and
        ' 3 for file 4. seccion3 holds a separate message used only for file 4.
        seccion = Traduc(6411)
        ' seccion3 is read once here and used only by the file 4 block. The other eight blocks
        ' pass seccion, which holds the 6411 text at this point, so swapping the two variables
        ' would attach the wrong message to every block.
        Dim seccion3 As String = Traduc(6412)
        If PuedoValidar(odr, oColumna, seccion, {"Registros", "NLineasBloque"}) Then
            ' Example: Registros True with NLineasBloque = 1 fails, and 2 passes. No upper limit
            ' is set, so a block of 10 lines also passes.
            If ahwk.Registros And ahwk.NLineasBloque < 2 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros2", "NLineasBloque2"}) Then
            If ahwk.Registros2 And ahwk.NLineasBloque2 < 2 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros3", "NLineasBloque3"}) Then
            If ahwk.Registros3 And ahwk.NLineasBloque3 < 2 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion3, {"Registros4", "NLineasBloque4"}) Then
            ' File 4 gets the 6412 message when NLineasBloque4 is below 3. A value of 2, which
            ' passes for every other file, therefore fails here.
            If ahwk.Registros4 And ahwk.NLineasBloque4 < 3 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros5", "NLineasBloque5"}) Then
            If ahwk.Registros5 And ahwk.NLineasBloque5 < 2 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros6", "NLineasBloque6"}) Then
            If ahwk.Registros6 And ahwk.NLineasBloque6 < 2 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros7", "NLineasBloque7"}) Then
            If ahwk.Registros7 And ahwk.NLineasBloque7 < 2 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros8", "NLineasBloque8"}) Then
            If ahwk.Registros8 And ahwk.NLineasBloque8 < 2 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros9", "NLineasBloque9"}) Then
            ' These groups read NLineasBloque only when the matching Registros flag is set. A file
            ' in position or separator mode may keep any block size.
            If ahwk.Registros9 And ahwk.NLineasBloque9 < 2 Then ActivaError("")
        End If
        ' The allowed line numbers are fixed at 1 to 2, or 1 to 3 for file 4, and are not taken
        ' from NLineasBloque. Fields can therefore only be read from the first two or three lines
        ' of a block. Example: NLineasBloque1 = 5 with LineaA1 = 4 still fails.
        seccion = Traduc(6413)
        If PuedoValidar(odr, oColumna, seccion, {"Registros", "LineaA1", "LineaB1"}) Then
            ' Example: LineaA1 = 0 or LineaB1 = 3 fails. LineaA1 = 2 with LineaB1 = 1 passes, so
            ' the B field may come from the earlier line.
            If ahwk.Registros And (ahwk.LineaA1 < 1 Or ahwk.LineaB1 < 1 Or ahwk.LineaA1 > 2 Or ahwk.LineaB1 > 2) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros2", "LineaA2", "LineaB2"}) Then
            If ahwk.Registros2 And (ahwk.LineaA2 < 1 Or ahwk.LineaB2 < 1 Or ahwk.LineaA2 > 2 Or ahwk.LineaB2 > 2) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros3", "LineaA3", "LineaB3"}) Then
            If ahwk.Registros3 And (ahwk.LineaA3 < 1 Or ahwk.LineaB3 < 1 Or ahwk.LineaA3 > 2 Or ahwk.LineaB3 > 2) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros4", "LineaA4", "LineaB4", "LineaC4"}) Then
            ' For file 4 the upper bound is 3 for all three lines, matching the minimum block of 3
            ' lines that the 6412 message enforces.
            If ahwk.Registros4 And (ahwk.LineaA4 < 1 Or ahwk.LineaB4 < 1 Or ahwk.LineaC4 < 1 Or ahwk.LineaA4 > 3 Or ahwk.LineaB4 > 3 Or ahwk.LineaC4 > 3) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros5", "LineaA5", "LineaB5"}) Then
            If ahwk.Registros5 And (ahwk.LineaA5 < 1 Or ahwk.LineaB5 < 1 Or ahwk.LineaA5 > 2 Or ahwk.LineaB5 > 2) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros6", "LineaA6", "LineaB6"}) Then
            If ahwk.Registros6 And (ahwk.LineaA6 < 1 Or ahwk.LineaB6 < 1 Or ahwk.LineaA6 > 2 Or ahwk.LineaB6 > 2) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros7", "LineaA7", "LineaB7"}) Then
            If ahwk.Registros7 And (ahwk.LineaA7 < 1 Or ahwk.LineaB7 < 1 Or ahwk.LineaA7 > 2 Or ahwk.LineaB7 > 2) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros8", "LineaA8", "LineaB8"}) Then
            If ahwk.Registros8 And (ahwk.LineaA8 < 1 Or ahwk.LineaB8 < 1 Or ahwk.LineaA8 > 2 Or ahwk.LineaB8 > 2) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros9", "LineaA9", "LineaB9"}) Then
            If ahwk.Registros9 And (ahwk.LineaA9 < 1 Or ahwk.LineaB9 < 1 Or ahwk.LineaA9 > 2 Or ahwk.LineaB9 > 2) Then ActivaError("")
        End If
        ' Two fields of one file cannot be read from the same line of the block. Example: LineaA1
        ' = 1 and LineaB1 = 1 fail.
        seccion = Traduc(6414)
        ' Combined with the 1 to 2 bound, only the pairs (1, 2) and (2, 1) pass for a two-field
        ' file. Each of the first two lines then carries exactly one field.
        If PuedoValidar(odr, oColumna, seccion, {"Registros", "LineaA1", "LineaB1"}) Then
            If ahwk.Registros And ahwk.LineaA1 = ahwk.LineaB1 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros2", "LineaA2", "LineaB2"}) Then
            If ahwk.Registros2 And ahwk.LineaA2 = ahwk.LineaB2 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros3", "LineaA3", "LineaB3"}) Then
            If ahwk.Registros3 And ahwk.LineaA3 = ahwk.LineaB3 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros4", "LineaA4", "LineaB4", "LineaC4"}) Then
            ' The three pairwise tests plus the 1 to 3 bound leave only the six orderings of 1, 2
            ' and 3. Each of the first three lines of a file 4 block carries exactly one field.
            If ahwk.Registros4 And (ahwk.LineaA4 = ahwk.LineaB4 Or ahwk.LineaA4 = ahwk.LineaC4 Or ahwk.LineaB4 = ahwk.LineaC4) Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros5", "LineaA5", "LineaB5"}) Then
            If ahwk.Registros5 And ahwk.LineaA5 = ahwk.LineaB5 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros6", "LineaA6", "LineaB6"}) Then
            If ahwk.Registros6 And ahwk.LineaA6 = ahwk.LineaB6 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros7", "LineaA7", "LineaB7"}) Then
            If ahwk.Registros7 And ahwk.LineaA7 = ahwk.LineaB7 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros8", "LineaA8", "LineaB8"}) Then
            If ahwk.Registros8 And ahwk.LineaA8 = ahwk.LineaB8 Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Registros9", "LineaA9", "LineaB9"}) Then
            If ahwk.Registros9 And ahwk.LineaA9 = ahwk.LineaB9 Then ActivaError("")
        End If

        ' Action checks run only when the column being validated is that action column, and they
        ' write the message straight into sError. Each action must be 1, 2 or 3. This check does
        ' not depend on whether the matching file name or format flag is set, so every action
        ' column must hold a value in range even for unused files.
        seccion = Traduc(6415)
        ' These lines pick the column by ColumnName and call neither PuedoValidar nor ActivaError.
        ' The check fires only while Accion1 itself is the column being validated. Example:
        ' Accion1 = 0 or 4 sets sError to the 6415 text, while 1, 2 or 3 leave sError as it was.
        If oColumna.ColumnName = "Accion1" AndAlso (ahwk.Accion1 < 1 Or ahwk.Accion1 > 3) Then sError = seccion
        ' Each line compares against a different column name, so at most one of these nine
        ' assignments runs on a given call. When one runs, it replaces whatever sError held on
        ' entry.
        If oColumna.ColumnName = "Accion2" AndAlso (ahwk.Accion2 < 1 Or ahwk.Accion2 > 3) Then sError = seccion
        If oColumna.ColumnName = "Accion3" AndAlso (ahwk.Accion3 < 1 Or ahwk.Accion3 > 3) Then sError = seccion
        If oColumna.ColumnName = "Accion4" AndAlso (ahwk.Accion4 < 1 Or ahwk.Accion4 > 3) Then sError = seccion
        If oColumna.ColumnName = "Accion5" AndAlso (ahwk.Accion5 < 1 Or ahwk.Accion5 > 3) Then sError = seccion
        If oColumna.ColumnName = "Accion6" AndAlso (ahwk.Accion6 < 1 Or ahwk.Accion6 > 3) Then sError = seccion
        If oColumna.ColumnName = "Accion7" AndAlso (ahwk.Accion7 < 1 Or ahwk.Accion7 > 3) Then sError = seccion
        If oColumna.ColumnName = "Accion8" AndAlso (ahwk.Accion8 < 1 Or ahwk.Accion8 > 3) Then sError = seccion
        ' In this method, sError is written only by these nine lines. Every other rule reports
        ' through ActivaError with an empty string.
        If oColumna.ColumnName = "Accion9" AndAlso (ahwk.Accion9 < 1 Or ahwk.Accion9 > 3) Then sError = seccion

        ' When a report is switched on for a file, that file needs a report file name that is not
        ' blank. Rapport1 pairs with FicheroRapport, which has no number, while files 2 to 9 pair
        ' with FicheroRapport2 to FicheroRapport9.
        seccion = Traduc(6417)
        If PuedoValidar(odr, oColumna, seccion, {"Rapport1", "FicheroRapport"}) Then
            ' Example: Rapport1 True with FicheroRapport empty or made only of spaces fails. With
            ' Rapport1 False the report name is not checked.
            If ahwk.Rapport1 And ahwk.FicheroRapport.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Rapport2", "FicheroRapport2"}) Then
            ' A report flag is tested without looking at Fichero2. A report that is switched on
            ' must therefore have a name even when file 2 itself is left blank.
            If ahwk.Rapport2 And ahwk.FicheroRapport2.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Rapport3", "FicheroRapport3"}) Then
            If ahwk.Rapport3 And ahwk.FicheroRapport3.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Rapport4", "FicheroRapport4"}) Then
            If ahwk.Rapport4 And ahwk.FicheroRapport4.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Rapport5", "FicheroRapport5"}) Then
            If ahwk.Rapport5 And ahwk.FicheroRapport5.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Rapport6", "FicheroRapport6"}) Then
            If ahwk.Rapport6 And ahwk.FicheroRapport6.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Rapport7", "FicheroRapport7"}) Then
            If ahwk.Rapport7 And ahwk.FicheroRapport7.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Rapport8", "FicheroRapport8"}) Then
            If ahwk.Rapport8 And ahwk.FicheroRapport8.Trim = "" Then ActivaError("")
        End If
        If PuedoValidar(odr, oColumna, seccion, {"Rapport9", "FicheroRapport9"}) Then
            ' This is the last group, and the Sub returns no value. The file number in each
            ' block's column list has to match the fields its test reads, or the rule is tied to a
            ' different column than the one it checks.
            If ahwk.Rapport9 And ahwk.FicheroRapport9.Trim = "" Then ActivaError("")
        End If
    End Sub

End Class
