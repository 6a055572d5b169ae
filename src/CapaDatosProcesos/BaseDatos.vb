' Builds one fixed-width text line for each article of an export file, and holds two header-row
' validators built on the CapaUtil.zMantenimiento base. BuildLine takes an ExportRecord and
' appends its fields in a fixed order. Each field is padded and cut to its width. Every column
' with no source data gets a constant of the same width, so every line comes out the same length.
' GroupHeaderValidator2 and ProductDateRuleChecker each bind a typed header table in their
' constructor and keep the typed row passed to EnlaceTipadoCabecera in a field, which their
' per-column hooks read, so that row must be stored before any hook runs.
Partial Public Class ExportLineBuilder
    Inherits CapaUtil.zMantenimiento

    ''' <summary>
    ''' One article of the export file, as BuildLine lays it out.
    ''' </summary>
    Public Structure ExportRecord
        ''' <summary>
        ''' BuildLine trims or converts every String field it reads with no Nothing check, so each
        ''' of those fields must be set before the call. A fresh ExportRecord has them all as
        ''' Nothing.
        ''' </summary>
        Public ProductCode As String
        Public RegisterDate As Date
        Public GroupCode As String
        Public SubgroupCode As String
        Public Description As String
        Public SupplierCode As String
        Public TaxRate1 As Decimal
        Public TaxRate2 As Decimal
        Public Unit As String
        Public TaxType As String
        Public FamilyCode As String
        Public WeighFlag As String
        Public Price1 As Decimal
        Public Price2 As Decimal
        Public Price3 As Decimal
        Public HasOffer As Boolean
        Public OfferActive As String
        Public OfferStartDate As Date
        Public OfferEndDate As Date
        Public OfferCost As Decimal
        Public OfferPrice As Decimal
        Public IsPromotion As Boolean
        Public ValidFrom As Date
        Public ValidTo As Date
        Public UseCustomer As Integer
        Public Rate As Decimal
        Public CreatedBy As String
        Public ModifiedBy As String
        Public UseCompanyConcept As Boolean
        Public SocialCode As String
        Public Concept As String
        Public UsesAlternateCodes As Boolean
        Public Category As String
    End Structure

    ''' <summary>
    ''' Concatenates the fields in a fixed order. Each text field is trimmed, padded to its width
    ''' and cut back with Substring, so it fills exactly that width. Dates use yyyyMMdd, so for
    ''' four-digit years every line has the same length whatever the input.
    ''' </summary>
    Public Shared Function BuildLine(ByVal REG_ES As ExportRecord) As String
        Dim taqY As String = ""
        Dim tVa As String = REG_ES.ProductCode
        ' Right-aligns the code in 6 characters, so "123" becomes "   123". A longer code keeps
        ' only its first 6 characters, so "ABCDEFG" becomes "ABCDEF".
        tVa = tVa.Trim.PadLeft(6, " ")
        tVa = tVa.Substring(0, 6)
        taqY &= tVa

        tVa = REG_ES.RegisterDate.ToString("yyyyMMdd")
        taqY &= tVa

        ' Text fields are left-aligned with PadRight and cut to width. An empty value becomes 12
        ' spaces, and a longer one loses its trailing characters.
        tVa = REG_ES.GroupCode.Trim.PadRight(12, " ")
        tVa = tVa.Substring(0, 12)
        taqY &= tVa

        tVa = REG_ES.SubgroupCode.Trim.PadRight(12, " ")
        tVa = tVa.Substring(0, 12)
        taqY &= tVa

        ' Fixed literals fill the columns that have no source data. Each has its column's width;
        ' this one is 12 spaces plus "0.00", 16 characters. Changing a literal's length shifts
        ' every later field.
        taqY &= ("            0.00")

        tVa = REG_ES.Description.Trim.PadRight(25, " ")
        tVa = tVa.Substring(0, 25)
        taqY &= tVa

        taqY &= ("            0.00")

        ' A supplier code that is not numeric, or that equals 0, is written as "0", right-aligned
        ' in 8 characters as "       0". A numeric non-zero code is written as given, trimmed and
        ' cut to 8.
        If IsNumeric(REG_ES.SupplierCode) Then
            If CInt(REG_ES.SupplierCode) = 0 Then
                tVa = "0"
            Else
                tVa = REG_ES.SupplierCode
            End If
        Else
            tVa = "0"
        End If
        tVa = tVa.Trim.PadLeft(8, " ")
        tVa = tVa.Substring(0, 8)
        taqY &= tVa

        taqY &= ("            0.00")
        ' A zero rate is written as the literal "0.00" instead of going through
        ' bDecPrecioParaTotal. Either way the text is right-aligned in 5 and commas become dots,
        ' so "0.00" becomes " 0.00".
        If REG_ES.TaxRate1 = 0 Then
            tVa = "0.00"
        Else
            tVa = CapaUtil.zDecimales.bDecPrecioParaTotal(REG_ES.TaxRate1).ToString
        End If
        tVa = tVa.Trim.PadLeft(5, " ")
        ' The comma-to-dot swap keeps the decimal separator a dot whatever culture ToString used.
        ' It comes after padding, which is safe because a one-character swap does not change the
        ' length.
        tVa = tVa.Replace(",", ".")
        tVa = tVa.Substring(0, 5)
        taqY &= tVa

        If REG_ES.TaxRate2 = 0 Then
            tVa = "0.00"
        Else
            tVa = CapaUtil.zDecimales.bDecPrecioParaTotal(REG_ES.TaxRate2).ToString
        End If
        tVa = tVa.Trim.PadLeft(5, " ")
        tVa = tVa.Replace(",", ".")
        tVa = tVa.Substring(0, 5)
        taqY &= tVa

        tVa = REG_ES.Unit.Trim.PadRight(10, " ")
        tVa = tVa.Substring(0, 10)
        taqY &= tVa

        tVa = REG_ES.TaxType.Trim.PadRight(3, " ")
        tVa = tVa.Substring(0, 3)
        taqY &= tVa

        tVa = REG_ES.FamilyCode.Trim.PadRight(6, " ")
        tVa = tVa.Substring(0, 6)
        taqY &= tVa

        taqY &= (" ")

        taqY &= "     0"

        taqY &= "0"

        taqY &= "     0"

        taqY &= ("        0.000000")

        taqY &= ("            0.00")

        taqY &= ("            0.00")

        taqY &= (" ")

        ' PadLeft(1) turns an empty flag into one space, and a longer flag keeps only its first
        ' character.
        tVa = REG_ES.WeighFlag.Trim.PadLeft(1, " ")
        tVa = tVa.Substring(0, 1)
        taqY &= tVa

        taqY &= ("    ")

        taqY &= ("     ")

        taqY &= ("            0.00")

        taqY &= ("2")

        ' Prices take 16 characters, so a zero price gives twelve spaces and "0.00", the same text
        ' as the fixed zero-amount literals.
        If REG_ES.Price1 = 0 Then
            tVa = "0.00"
        Else
            tVa = CapaUtil.zDecimales.bDecPrecioParaTotal(REG_ES.Price1).ToString
        End If
        tVa = tVa.Trim.PadLeft(16, " ")
        tVa = tVa.Replace(",", ".")
        tVa = tVa.Substring(0, 16)
        taqY &= tVa

        If REG_ES.Price2 = 0 Then
            tVa = "0.00"
        Else
            tVa = CapaUtil.zDecimales.bDecPrecioParaTotal(REG_ES.Price2).ToString
        End If
        tVa = tVa.Trim.PadLeft(16, " ")
        tVa = tVa.Replace(",", ".")
        tVa = tVa.Substring(0, 16)
        taqY &= tVa

        If REG_ES.Price3 = 0 Then
            tVa = "0.00"
        Else
            tVa = CapaUtil.zDecimales.bDecPrecioParaTotal(REG_ES.Price3).ToString
        End If
        tVa = tVa.Trim.PadLeft(16, " ")
        tVa = tVa.Replace(",", ".")
        tVa = tVa.Substring(0, 16)
        taqY &= tVa

        taqY &= ("F")

        taqY &= (New String(" ", 10))

        ' Both branches write 50 characters (1, 8, 16, 16, 1 and 8), so the columns after the
        ' offer block keep their offsets whether or not there is an offer.
        If REG_ES.HasOffer Then
            tVa = REG_ES.OfferActive.Trim.PadLeft(1, " ")
            tVa = tVa.Substring(0, 1)
            taqY &= tVa

            ' The start date uses the default ToString format, not yyyyMMdd. The text is padded to
            ' at least 8 characters and only its first 8 are kept.
            tVa = REG_ES.OfferStartDate.ToString
            tVa = tVa.Trim.PadLeft(8, " ")
            tVa = tVa.Substring(0, 8)
            taqY &= tVa

            ' Offer cost and price always go through bDecPrecioParaTotal, zero included, unlike
            ' the rates and prices above.
            tVa = CapaUtil.zDecimales.bDecPrecioParaTotal(REG_ES.OfferCost).ToString
            tVa = tVa.Trim.PadLeft(16, " ")
            tVa = tVa.Replace(",", ".")
            tVa = tVa.Substring(0, 16)
            taqY &= tVa

            tVa = CapaUtil.zDecimales.bDecPrecioParaTotal(REG_ES.OfferPrice).ToString
            tVa = tVa.Trim.PadLeft(16, " ")
            tVa = tVa.Replace(",", ".")
            tVa = tVa.Substring(0, 16)
            taqY &= tVa

            taqY &= "T"

            tVa = REG_ES.OfferEndDate.ToString("yyyyMMdd")
            taqY &= tVa
        Else
            ' Writes the offer block with no offer: a space, a zero start date, two zero amounts,
            ' F and an empty 8-character end date.
            taqY &= (" ")

            taqY &= ("       0")

            taqY &= ("            0.00")

            taqY &= ("            0.00")

            taqY &= ("F")

            taqY &= ("        ")
        End If


        taqY &= ("E")
        taqY &= ("F")
        taqY &= ("     0")
        taqY &= ("F")
        taqY &= (New String(" ", 6))

        taqY &= (New String(" ", 6))

        taqY &= ("F")
        If REG_ES.IsPromotion Then
            ' A ValidFrom of 1 January 1900 is written as 8 spaces. The literal reads the same
            ' whether the culture puts the day or the month first.
            If REG_ES.ValidFrom = CDate("01/01/1900") Then
                taqY &= (New String(" ", 8))
            Else
                tVa = REG_ES.ValidFrom.ToString("yyyyMMdd")
                taqY &= tVa
            End If
        Else
            taqY &= (New String(" ", 8))
        End If
        ' ValidTo has no such check, so for a promotion it is always written as yyyyMMdd.
        If REG_ES.IsPromotion Then
            tVa = REG_ES.ValidTo.ToString("yyyyMMdd")
            taqY &= tVa
        Else
            taqY &= (New String(" ", 8))
        End If

        taqY &= (New String(" ", 5))

        taqY &= (New String(" ", 10))
        taqY &= (" 0.00")

        taqY &= (" 0.00")

        taqY &= ("     0")

        taqY &= ("            0.00")
        taqY &= (New String(" ", 200))
        ' Only the first character of the number's text is kept: 1 gives "1", 12 gives "1" and -1
        ' gives "-".
        tVa = REG_ES.UseCustomer.ToString
        tVa = tVa.Trim.PadLeft(1, " ")
        tVa = tVa.Substring(0, 1)
        taqY &= tVa

        ' Rate is written with plain ToString and no comma swap, so its decimal separator follows
        ' the current culture. The text is right-aligned in 8 and cut to its first 8 characters.
        tVa = REG_ES.Rate.ToString
        tVa = tVa.Trim.PadLeft(8, " ")
        tVa = tVa.Substring(0, 8)
        taqY &= tVa

        ' The creating and modifying users appear here at 40 characters each, and again near the
        ' end of the line.
        tVa = REG_ES.CreatedBy.ToString
        tVa = tVa.Trim.PadRight(40, " ")
        tVa = tVa.Substring(0, 40)
        taqY &= tVa

        tVa = REG_ES.ModifiedBy.ToString
        tVa = tVa.Trim.PadRight(40, " ")
        tVa = tVa.Substring(0, 40)
        taqY &= tVa


        ' The three promotion columns follow one choice. With the company concept, the flag is
        ' "0", the social code is blank and the concept comes from the company configuration
        ' (blank if it has none). Otherwise the flag is "1" and the record's own SocialCode and
        ' Concept are written. Without a promotion, the flag is "0" and both are blank.
        If REG_ES.IsPromotion Then
            If REG_ES.UseCompanyConcept Then
                taqY &= ("0")
            Else
                taqY &= ("1")
            End If
        Else
            taqY &= ("0")
        End If
        If REG_ES.IsPromotion Then
            If REG_ES.UseCompanyConcept Then
                taqY &= (New String(" ", 15))
            Else
                tVa = REG_ES.SocialCode.Trim.PadRight(15, " ")
                tVa = tVa.Substring(0, 15)
                taqY &= tVa
            End If
        Else
            taqY &= (New String(" ", 15))
        End If
        If REG_ES.IsPromotion Then
            If REG_ES.UseCompanyConcept Then
                If AppConfig.CompanyConfig.HasDefaultConcept Then
                    tVa = AppConfig.CompanyConfig.DefaultConcept.Trim.PadRight(40, " ")
                    tVa = tVa.Substring(0, 40)
                    taqY &= tVa
                Else
                    taqY &= (New String(" ", 40))
                End If
            Else
                tVa = REG_ES.Concept.Trim.PadRight(40, " ")
                tVa = tVa.Substring(0, 40)
                taqY &= tVa
            End If
        Else
            taqY &= (New String(" ", 40))
        End If

        taqY &= (New String(" ", 9))

        taqY &= ("F")

        taqY &= (New String(" ", 10))


        taqY &= ("F")

        taqY &= ("F")

        taqY &= ("            0.00")

        taqY &= New String(" ", 12)

        taqY &= ("0")
        taqY &= New String(" ", 40)

        ' Writes two one-letter markers. A promotion with alternate codes writes "R" then "O", and
        ' a promotion without them writes "E" then "G". A record that is not a promotion writes
        ' two spaces either way.
        If REG_ES.UsesAlternateCodes Then
            If REG_ES.IsPromotion Then
                taqY &= "R"
            Else
                taqY &= " "
            End If
        Else
            If REG_ES.IsPromotion Then
                taqY &= "E"
            Else
                taqY &= " "
            End If
        End If

        If REG_ES.UsesAlternateCodes Then
            If REG_ES.IsPromotion Then
                taqY &= "O"
            Else
                taqY &= " "
            End If
        Else
            If REG_ES.IsPromotion Then
                taqY &= "G"
            Else
                taqY &= " "
            End If
        End If

        taqY &= New String(" ", 40)

        taqY &= ("F")

        taqY &= New String(" ", 4)

        taqY &= New String(" ", 15)

        taqY &= New String(" ", 12)

        taqY &= New String(" ", 8)

        taqY &= ("            0.00")


        taqY &= New String(" ", 40)

        taqY &= New String(" ", 12)

        taqY &= New String(" ", 8)

        taqY &= ("            0.00")

        taqY &= New String(" ", 40)

        taqY &= "  "

        taqY &= ("F")

        taqY &= ("0")

        taqY &= New String(" ", 25)

        taqY &= ("0")

        taqY &= (" 0")

        taqY &= (" 0")

        taqY &= ("F")

        taqY &= New String(" ", 8)

        taqY &= ("            0.00")

        taqY &= New String(" ", 32)
        taqY &= ("            0.00")

        taqY &= (" 0")

        taqY &= New String(" ", 50)
        taqY &= ("F")

        taqY &= (" ")

        taqY &= New String(" ", 34)
        taqY &= ("F")

        taqY &= New String(" ", 40)

        taqY &= (" 0")

        taqY &= (" 0")

        taqY &= New String(" ", 8)

        taqY &= (" 0")

        taqY &= New String(" ", 11)

        taqY &= ("            0.00")

        taqY &= ("F")
        taqY &= ("F")
        taqY &= (" 0")

        taqY &= New String(" ", 40)
        taqY &= ("0")
        taqY &= (" 1")

        taqY &= (" 1")
        taqY &= (" 1")

        tVa = REG_ES.Category.Trim.PadLeft(2, " ")
        tVa = tVa.Substring(0, 2)
        taqY &= tVa

        tVa = REG_ES.CreatedBy.Trim.PadRight(40, " ")
        tVa = tVa.Substring(0, 40)
        taqY &= tVa

        tVa = REG_ES.ModifiedBy.Trim.PadRight(40, " ")
        tVa = tVa.Substring(0, 40)
        taqY &= tVa

        ' Two-character code: " 2" when the record has an offer, " 1" otherwise.
        If REG_ES.HasOffer Then
            taqY &= " 2"
        Else
            taqY &= " 1"
        End If

        taqY &= ("            0.00")

        ' Writes T or F to match UsesAlternateCodes.
        If REG_ES.UsesAlternateCodes Then
            taqY &= ("T")
        Else
            taqY &= ("F")
        End If


        taqY &= "1"


        ' Unlike the earlier ValidFrom column, this one is written for every record, promotion or
        ' not. The 1900 date appears here as "19000101" instead of blanks.
        tVa = REG_ES.ValidFrom.ToString("yyyyMMdd")
        taqY &= tVa

        taqY &= (New String(" ", 40))
        taqY &= (" 0")
        taqY &= (" 0")

        taqY &= ("F")
        taqY &= ("F")

        ' The description appears a second time, at 50 characters, after the 25-character copy
        ' near the start.
        tVa = REG_ES.Description.Trim.PadRight(50, " ")
        tVa = tVa.Substring(0, 50)
        taqY &= tVa

        ' Wider copies of the social code (30) and concept (120) follow the same promotion and
        ' company-concept choice as the 15- and 40-character ones above.
        If REG_ES.IsPromotion Then
            If REG_ES.UseCompanyConcept Then
                taqY &= New String(" ", 30)
            Else
                tVa = REG_ES.SocialCode.Trim.PadRight(30, " ")
                tVa = tVa.Substring(0, 30)
                taqY &= tVa
            End If
        Else
            taqY &= New String(" ", 30)
        End If

        If REG_ES.IsPromotion Then
            If REG_ES.UseCompanyConcept Then
                If AppConfig.CompanyConfig.HasDefaultConcept Then
                    tVa = AppConfig.CompanyConfig.DefaultConcept.Trim.PadRight(120, " ")
                    tVa = tVa.Substring(0, 120)
                    taqY &= tVa
                Else
                    taqY &= New String(" ", 120)
                End If
            Else
                tVa = REG_ES.Concept.Trim.PadRight(120, " ")
                tVa = tVa.Substring(0, 120)
                taqY &= tVa
            End If
        Else
            taqY &= New String(" ", 120)
        End If

        taqY &= ("F")
        taqY &= (New String(" ", 15))
        taqY &= ("F")

        taqY &= New String(" ", 9)
        taqY &= New String(" ", 120)

        taqY &= ("F")
        taqY &= ("F")

        Dim lon As Integer = taqY.Length
        Return taqY
    End Function

End Class

Partial Public Class GroupHeaderValidator2
    Inherits CapaUtil.zMantenimiento

    ''' <summary>
    ''' Typed view of the header row, set by EnlaceTipadoCabecera. The validation hooks read the
    ''' group codes, dish levels and kitchen send mode from it.
    ''' </summary>
    Public GroupSettings As CapaDatos.DsDefinicionMenu.DefinicionMenuRow
    ' When False, ValidateGroup accepts any group code without looking it up.
    Public ValidarGrupos As Boolean

    ''' <summary>
    ''' Menu definition: the header and, with ConPlatos, its dishes in line table 1.
    ''' </summary>
    Public Sub New(ByVal ConPlatos As Boolean, ByVal ValidarGrupos As Boolean)
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsDefinicionMenu.DefinicionMenuDataTable)
        ' The dishes table is bound only when ConPlatos is True, so without it there is no line
        ' table 1.
        If ConPlatos Then EnlaceLineas(1, New CapaDatos.DsDefinicionMenu.DefinicionMenu_PlatosDataTable)
        Me.ValidarGrupos = ValidarGrupos
    End Sub

    ''' <summary>
    ''' Stores the typed row that the hooks read. GroupSettings stays Nothing until this runs.
    ''' </summary>
    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        GroupSettings = dr
    End Sub

    ''' <summary>
    ''' Returns the message for group slot Slot: empty when the code is 0 or a menu group with
    ''' that code exists.
    ''' </summary>
    Private Function ValidateGroup(ByVal Slot As Integer, ByVal CodGrupo As Decimal) As String
        ' Returns early with no message for code 0, or when checking is off, so no database query
        ' runs in those cases.
        If CodGrupo = 0 OrElse Not ValidarGrupos Then Return ""
        Using ta As New CapaUtil.zTableAdapter
            Dim Parametros As New List(Of SqlClient.SqlParameter)
            Parametros.Add(New SqlClient.SqlParameter("@Codigo", CodGrupo))
            ' Counts GruposMenu rows with this code through a parameterised query. Any count above
            ' 0 means the group exists.
            If CInt(ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM GruposMenu WHERE Codigo = @Codigo", Parametros)) > 0 Then Return ""
        End Using
        ' Reached only when the count is 0. The message names the slot and the code: slot 3 with
        ' code 45 gives "Grupo 3: el grupo de menú 45 no existe."
        Return String.Format("Grupo {0}: el grupo de menú {1} no existe.", Slot, CodGrupo)
    End Function

    Protected Overrides Sub ValidarCampoCabecera(ByRef Columna As DataColumn, ByRef dr As DataRow, ByRef nv As Object, ByRef Respuesta As String)

        ' Each CodGrupo column is checked against the value already in GroupSettings, not nv. Only
        ' the branch for the current column sets Respuesta, so one slot's result never overwrites
        ' another's.
        If Columna.ColumnName = "CodGrupo1" Then
            Respuesta = ValidateGroup(1, Me.GroupSettings.CodGrupo1)
        End If

        If Columna.ColumnName = "CodGrupo2" Then
            Respuesta = ValidateGroup(2, Me.GroupSettings.CodGrupo2)
        End If
        If Columna.ColumnName = "CodGrupo3" Then
            Respuesta = ValidateGroup(3, Me.GroupSettings.CodGrupo3)
        End If
        If Columna.ColumnName = "CodGrupo4" Then
            Respuesta = ValidateGroup(4, Me.GroupSettings.CodGrupo4)
        End If

        If Columna.ColumnName = "CodGrupo5" Then
            Respuesta = ValidateGroup(5, Me.GroupSettings.CodGrupo5)
        End If
        If Columna.ColumnName = "CodGrupo6" Then
            Respuesta = ValidateGroup(6, Me.GroupSettings.CodGrupo6)
        End If
        If Columna.ColumnName = "CodGrupo7" Then
            Respuesta = ValidateGroup(7, Me.GroupSettings.CodGrupo7)
        End If
        If Columna.ColumnName = "CodGrupo8" Then
            Respuesta = ValidateGroup(8, Me.GroupSettings.CodGrupo8)
        End If
        If Columna.ColumnName = "CodGrupo9" Then
            Respuesta = ValidateGroup(9, Me.GroupSettings.CodGrupo9)
        End If


        ' For each of the nine slots, a group code above 0 with dish level 0 calls ActivaError.
        ' This runs only when PuedoValidar accepts that code and level pair with message
        ' Traduc(7124).
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(7124), {"CodGrupo1", "NivelPlato1"}) Then
            If Me.GroupSettings.CodGrupo1 > 0 And Me.GroupSettings.NivelPlato1 = 0 Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(7124), {"CodGrupo2", "NivelPlato2"}) Then
            If Me.GroupSettings.CodGrupo2 > 0 And Me.GroupSettings.NivelPlato2 = 0 Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(7124), {"CodGrupo3", "NivelPlato3"}) Then
            If Me.GroupSettings.CodGrupo3 > 0 And Me.GroupSettings.NivelPlato3 = 0 Then Me.ActivaError("")
        End If


        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(7124), {"CodGrupo4", "NivelPlato4"}) Then
            If Me.GroupSettings.CodGrupo4 > 0 And Me.GroupSettings.NivelPlato4 = 0 Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(7124), {"CodGrupo5", "NivelPlato5"}) Then
            If Me.GroupSettings.CodGrupo5 > 0 And Me.GroupSettings.NivelPlato5 = 0 Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(7124), {"CodGrupo6", "NivelPlato6"}) Then
            If Me.GroupSettings.CodGrupo6 > 0 And Me.GroupSettings.NivelPlato6 = 0 Then Me.ActivaError("")
        End If


        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(7124), {"CodGrupo7", "NivelPlato7"}) Then
            If Me.GroupSettings.CodGrupo7 > 0 And Me.GroupSettings.NivelPlato7 = 0 Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(7124), {"CodGrupo8", "NivelPlato8"}) Then
            If Me.GroupSettings.CodGrupo8 > 0 And Me.GroupSettings.NivelPlato8 = 0 Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(7124), {"CodGrupo9", "NivelPlato9"}) Then
            If Me.GroupSettings.CodGrupo9 > 0 And Me.GroupSettings.NivelPlato9 = 0 Then Me.ActivaError("")
        End If

        ' Kitchen send mode must be 1 or 2. Any other value, 0 included, sets Respuesta to
        ' Traduc(7121).
        If Columna.ColumnName = "ModoEnvioCocina" Then
            If Me.GroupSettings.ModoEnvioCocina <> 1 And Me.GroupSettings.ModoEnvioCocina <> 2 Then
                Respuesta = Traducs.Traducs.Traduc(7121)
            End If
        End If

    End Sub


End Class

Partial Public Class ProductDateRuleChecker
    Inherits CapaUtil.zMantenimiento

    ' Typed view of the lot profile held (Lotes_Perfiles): which lot data its products ask for.
    Public ProductFlags As CapaDatos_Stocks.DsLotesPerfiles.Lotes_PerfilesRow

    ''' <summary>
    ''' Binds only the lot profile header table, with no line tables.
    ''' </summary>
    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Stocks.DsLotesPerfiles.Lotes_PerfilesDataTable)
    End Sub

    ''' <summary>
    ''' Stores the typed row that the checks read. ProductFlags stays Nothing until this runs.
    ''' </summary>
    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ProductFlags = dr
    End Sub
    ''' <summary>
    ''' The first six checks cover every pair of the four date flags (Fecha_Caducidad, Caducidad,
    ''' Fecha_Consumo_Pref, Consumo_Pref). Any two set together call ActivaError, so at most one may
    ''' be set; each pair has its own message.
    ''' </summary>
    Protected Overrides Sub CalcularCampoCabecera(ByRef Columna As DataColumn, ByRef dr As DataRow)
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8057), {"Fecha_Caducidad", "Caducidad"}) Then
            If Me.ProductFlags.Fecha_Caducidad And Me.ProductFlags.Caducidad Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8059), {"Fecha_Consumo_Pref", "Consumo_Pref"}) Then
            If Me.ProductFlags.Fecha_Consumo_Pref And Me.ProductFlags.Consumo_Pref Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8061), {"Fecha_Caducidad", "Fecha_Consumo_Pref"}) Then
            If Me.ProductFlags.Fecha_Caducidad And Me.ProductFlags.Fecha_Consumo_Pref Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8062), {"Caducidad", "Consumo_Pref"}) Then
            If Me.ProductFlags.Caducidad And Me.ProductFlags.Consumo_Pref Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8065), {"Fecha_Caducidad", "Consumo_Pref"}) Then
            If Me.ProductFlags.Fecha_Caducidad And Me.ProductFlags.Consumo_Pref Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8066), {"Caducidad", "Fecha_Consumo_Pref"}) Then
            If Me.ProductFlags.Caducidad And Me.ProductFlags.Fecha_Consumo_Pref Then Me.ActivaError("")
        End If
        ' A question flag that is set needs a description that is not empty after Trim. For
        ' example, Pregunta1 set with a description of only spaces calls ActivaError.
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8071), {"Pregunta1", "Descripcion_Pregunta1"}) Then
            If Me.ProductFlags.Pregunta1 And Me.ProductFlags.Descripcion_Pregunta1.Trim = "" Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8072), {"Pregunta2", "Descripcion_Pregunta2"}) Then
            If Me.ProductFlags.Pregunta2 And Me.ProductFlags.Descripcion_Pregunta2.Trim = "" Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8073), {"Pregunta3", "Descripcion_Pregunta3"}) Then
            If Me.ProductFlags.Pregunta3 And Me.ProductFlags.Descripcion_Pregunta3.Trim = "" Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8075), {"Pregunta4", "Descripcion_Pregunta4"}) Then
            If Me.ProductFlags.Pregunta4 And Me.ProductFlags.Descripcion_Pregunta4.Trim = "" Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8076), {"Pregunta5", "Descripcion_Pregunta5"}) Then
            If Me.ProductFlags.Pregunta5 And Me.ProductFlags.Descripcion_Pregunta5.Trim = "" Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8078), {"Pregunta6", "Descripcion_Pregunta6"}) Then
            If Me.ProductFlags.Pregunta6 And Me.ProductFlags.Descripcion_Pregunta6.Trim = "" Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8079), {"Pregunta7", "Descripcion_Pregunta7"}) Then
            If Me.ProductFlags.Pregunta7 And Me.ProductFlags.Descripcion_Pregunta7.Trim = "" Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8081), {"Pregunta8", "Descripcion_Pregunta8"}) Then
            If Me.ProductFlags.Pregunta8 And Me.ProductFlags.Descripcion_Pregunta8.Trim = "" Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8082), {"Pregunta9", "Descripcion_Pregunta9"}) Then
            If Me.ProductFlags.Pregunta9 And Me.ProductFlags.Descripcion_Pregunta9.Trim = "" Then Me.ActivaError("")
        End If
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8084), {"Pregunta10", "Descripcion_Pregunta10"}) Then
            If Me.ProductFlags.Pregunta10 And Me.ProductFlags.Descripcion_Pregunta10.Trim = "" Then Me.ActivaError("")
        End If
        ' The long question follows the same rule as the ten numbered questions.
        If Me.PuedoValidar(dr, Columna, Traducs.Traducs.Traduc(8085), {"Pregunta_Extensa", "Descripcion_Pregunta_Extensa"}) Then
            If Me.ProductFlags.Pregunta_Extensa And Me.ProductFlags.Descripcion_Pregunta_Extensa.Trim = "" Then Me.ActivaError("")
        End If
    End Sub
End Class
