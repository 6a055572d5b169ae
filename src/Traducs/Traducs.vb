' Keeps one current language for the program, turns it into a culture, and uses that culture to
' fetch numbered strings from the ResIdioma resources and to format ordinal numbers. Inicializar
' reads the language number stored in Idioma.ini beside the executable, or keeps IdiomaPorDefecto,
' and passes it to CulturaTraducs, which sets both ci and mIdiomaActual. Call Inicializar before
' Traduc or DameOrdinal, because those read that shared state. Idioma_GrabarEnDisco only writes
' the file, so a saved choice takes effect at the next Inicializar.
Imports System
Imports System.Globalization.CultureInfo

Public Module Traducs

    ''' <summary>
    ''' The integer values are what Idioma.ini stores, so changing them alters how existing files
    ''' are read.
    ''' </summary>
    Public Enum enumIdiomasTraducibles
        Español = 0
        Catalan = 1
        Euskera = 2
        Ingles = 10
        Frances = 11
        Chileno = 12
        Chino = 13
    End Enum

    Public IdiomaPorDefecto As enumIdiomasTraducibles = enumIdiomasTraducibles.Español
    Private mIdiomaActual As enumIdiomasTraducibles, ci As System.Globalization.CultureInfo

    Public Sub Inicializar()
        Dim idioma As enumIdiomasTraducibles = IdiomaPorDefecto
        Try
            Dim Archivo As String = My.Application.Info.DirectoryPath & "\Idioma.ini"
            If My.Computer.FileSystem.FileExists(Archivo) Then
                ' A file that fails Integer.Parse throws into the empty Catch and leaves the
                ' default. CType does not check the number, so a file holding "5" gives culture
                ' ES-es through Case Else, while IdiomaActual reports 5.
                idioma = CType(Integer.Parse(My.Computer.FileSystem.ReadAllText(Archivo)), enumIdiomasTraducibles)
            End If
        Catch ex As Exception
        End Try
        CulturaTraducs(idioma)
    End Sub
    Public Function Idioma_GrabarEnDisco(idioma As enumIdiomasTraducibles) As Boolean
        Dim Archivo As String = My.Application.Info.DirectoryPath & "\Idioma.ini"
        Try
            ' Overwrites the file with the bare number, for example Chileno is written as "12".
            ' Any I/O exception returns False instead of throwing.
            My.Computer.FileSystem.WriteAllText(Archivo, CInt(idioma).ToString, False)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public ReadOnly Property IdiomaActual As enumIdiomasTraducibles
        Get
            Return mIdiomaActual
        End Get
    End Property
    Private Sub CulturaTraducs(idioma As enumIdiomasTraducibles)
        Select Case idioma
            Case enumIdiomasTraducibles.Español
                ci = System.Globalization.CultureInfo.GetCultureInfo("ES-es")
            Case enumIdiomasTraducibles.Catalan
                ci = System.Globalization.CultureInfo.GetCultureInfo("ca")
            Case enumIdiomasTraducibles.Euskera
                ci = System.Globalization.CultureInfo.GetCultureInfo("eu")
            Case enumIdiomasTraducibles.Frances
                ci = System.Globalization.CultureInfo.GetCultureInfo("fr")
            Case enumIdiomasTraducibles.Ingles
                ci = System.Globalization.CultureInfo.GetCultureInfo("en")
            Case enumIdiomasTraducibles.Chileno
                ci = System.Globalization.CultureInfo.GetCultureInfo("ES-CL")
            Case enumIdiomasTraducibles.Chino
                ci = System.Globalization.CultureInfo.GetCultureInfo("zh")
            Case Else
                ci = System.Globalization.CultureInfo.GetCultureInfo("ES-es")
        End Select
        ' The enum value is stored even when the culture came from Case Else, so DameOrdinal
        ' branches on the requested value, not on the culture.
        mIdiomaActual = idioma
    End Sub
    Public Function Traduc(codTraduc As Integer) As String
        ' Code 42 looks up key "T42" in ci's culture. A missing key yields Nothing, which is
        ' returned as "".
        Dim s As String = CStr(My.Resources.ResIdioma.ResourceManager.GetObject("T" + codTraduc.ToString, ci))
        If String.IsNullOrEmpty(s) Then
            Return ""
        Else
            Return s
        End If
    End Function
    Public Function PrimeraEnMayusculas(s As String) As String
        If s Is Nothing OrElse s = "" Then
            PrimeraEnMayusculas = ""
        Else
            ' "hOLA" becomes "Hola", and a one-character string works because Substring(1) is then
            ' "". Case changes follow the thread's current culture, not ci.
            PrimeraEnMayusculas = s.Substring(0, 1).ToUpper + s.Substring(1).ToLower
        End If
    End Function
    ''' <summary>
    ''' The suffix depends on mIdiomaActual. Masculino picks the gendered form where a language has
    ''' one, and Dual only changes French 2.
    ''' </summary>
    Public Function DameOrdinal(Numero As Integer, Optional Masculino As Boolean = True, Optional Dual As Boolean = False) As String
        Select Case mIdiomaActual
            Case enumIdiomasTraducibles.Español
                DameOrdinal = CStr(Numero)
                If Masculino Then
                    DameOrdinal += "º"
                Else
                    DameOrdinal += "ª"
                End If
            Case enumIdiomasTraducibles.Catalan
                DameOrdinal = CStr(Numero)
                If Masculino Then
                    Select Case Numero
                        Case 1 : DameOrdinal += "r"
                        Case 2 : DameOrdinal += "n"
                        Case 3 : DameOrdinal += "r"
                        Case 4 : DameOrdinal += "t"
                        Case Else : DameOrdinal += "è"
                    End Select
                Else
                    DameOrdinal += "a"
                End If
            Case enumIdiomasTraducibles.Ingles
                DameOrdinal = CStr(Numero)
                ' Last digit 1, 2 or 3 gets st, nd or rd, except 11, 12 and 13 endings, which get th.
                Select Case If(Math.Abs(Numero Mod 100) >= 11 AndAlso Math.Abs(Numero Mod 100) <= 13, 0, Math.Abs(Numero Mod 10))
                    Case 1 : DameOrdinal += "st"
                    Case 2 : DameOrdinal += "nd"
                    Case 3 : DameOrdinal += "rd"
                    Case Else : DameOrdinal += "th"
                End Select
            Case enumIdiomasTraducibles.Frances
                DameOrdinal = CStr(Numero)
                If Masculino Then
                    ' Catalan and French suffixes depend on the exact number, not on its last
                    ' digit, so 21 gets "è" or "ème".
                    Select Case Numero
                        Case 1 : DameOrdinal += "er"
                        ' With Dual, masculine 2 becomes "2nd"; otherwise it becomes "2ème".
                        Case 2 : DameOrdinal += If(Dual, "nd", "ème")
                        Case Else : DameOrdinal += "ème"
                    End Select
                Else
                    Select Case Numero
                        Case 1 : DameOrdinal += "ère"
                        ' Dual only changes a 2, giving "2nd" or "2nde". Every other feminine
                        ' number except 1 gets "ème".
                        Case 2
                            If Dual Then
                                If Masculino Then
                                    DameOrdinal += "nd"
                                Else
                                    DameOrdinal += "nde"
                                End If
                            Else
                                DameOrdinal += "ème"
                            End If
                        Case Else : DameOrdinal += "ème"
                    End Select
                End If
            Case enumIdiomasTraducibles.Euskera
                DameOrdinal = CStr(Numero)
                ' Basque marks every ordinal with a trailing period, for example "3.".
                DameOrdinal += "."
            Case enumIdiomasTraducibles.Chileno
                DameOrdinal = CStr(Numero)
                If Masculino Then
                    DameOrdinal += "º"
                Else
                    DameOrdinal += "ª"
                End If

            ' Chino and any number outside the named cases return the plain digits.
            Case Else 'chino
                DameOrdinal = CStr(Numero)
        End Select
    End Function
   
End Module
