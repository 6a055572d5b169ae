' Builds the SEPA direct-debit XML file for the remittance in Cabecera and its lines in Lin(1),
' writes it to the header's file name and, the first time, marks the remittance as issued and
' saves it. The creditor data come from one of two payment-medium records, chosen by
' AppConfiguration.UsarMediosCobroAlternativos. A group header carries the totals of all lines.
' The lines are then split by receipt state into up to three payment blocks, each filled by
' CrearPagosDirectosSepa and CrearRecibosDirectosSepa with group number 1, 2 or 3. A translated
' message is returned on failure, an empty string on success.
Option Strict On
Option Explicit On

Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports System.Xml.Serialization
Imports CapaDatos
Imports CapaDatos_Gestion.DsRemesasSEPA
Imports CapaDatosProcesos.SepaSSD_Core
Imports CapaUtil
Imports Traducs.Traducs


Partial Public Class SepaDebitFileExporter
    Inherits zMantenimiento


    '#################################################################################################################################################################
    '########################################################    CREAR FICHERO DE REMESA EN SEPA XML 3.0 ###########################################################
    '#################################################################################################################################################################

    Private Function GenerarFicheroSEPAXML() As String

        Dim oMed As New PaymentMediumRecord


        Dim sMsg As String = ""
        Dim DeudorNIF As String
        Dim Total_Importe As Decimal = 0
        Dim Total_RB As Decimal = 0

        Dim NombreFichero As String

        ' Only one of the two medium records is read, depending on the configuration; the other
        ' stays unused.
        Dim oMedAlt As New PaymentMediumRecordAlt
        Dim NifPresentador As String = ""
        Dim Sufijo_Facturacion As Decimal = 0
        Dim NombrePresentador As String = ""
        Dim CodigoAgenciaReceptora As String
        Dim NombreOrdenante As String = ""
        Dim CuentaOrdenante As String = ""
        Dim NifOrdenante As String = ""
        Dim doc As New Document
        Dim msgId As String
        Dim bPersonaJuridica As Boolean = True
        Dim CodigoPais As String
        Dim TipoMandato As String = ""
        Dim Tipo_Mandato As Decimal
        ' Index 0 holds receipts in state 1, index 1 holds states 2 and 3 together, and index 2
        ' holds state 4. Each group has its own flag, count and amount.
        Dim Estado_Recibos(2) As Boolean
        Dim NumRecibos(2) As Decimal
        Dim ImportesRecibos(2) As Decimal
        NombreFichero = Cabecera.Nombre_Fichero
        Dim CuentaEmpresa As String
        Dim BicEmpresa As String

        If Not AppConfiguration.UsarMediosCobroAlternativos() Then
            If Not oMed.Leer(Cabecera.Medio_Cobro) Then
                sMsg = Traduc(8697)
                Return sMsg
            End If
            NifPresentador = oMed.DatosMedio.Nif_Presentandor
            Sufijo_Facturacion = oMed.DatosMedio.Sufijo_Facturacion
            NombrePresentador = oMed.DatosMedio.Nombre_Presentador
            CodigoAgenciaReceptora = oMed.DatosMedio.Agencia_Receptora
            NombreOrdenante = oMed.DatosMedio.Nombre_Ordenante
            CuentaOrdenante = oMed.DatosMedio.Cta_Bancaria_Ingreso
            NifOrdenante = oMed.DatosMedio.Nif_Ordenante
            ' Only Persona_Juridica_Fisica 2 sets bPersonaJuridica; every other value clears it.
            If oMed.DatosMedio.Persona_Juridica_Fisica = 2 Then
                bPersonaJuridica = True
            Else
                bPersonaJuridica = False
            End If
            CodigoPais = oMed.DatosMedio.Codigo_Pais
            Tipo_Mandato = oMed.DatosMedio.Tipo_Mandato
            ' Tipo_Mandato 1, 2 and 3 map to CORE, COR1 and B2B. Any other value, such as 0 or 4,
            ' leaves TipoMandato as an empty string.
            Select Case Tipo_Mandato
                Case 1
                    TipoMandato = "CORE"
                Case 2
                    TipoMandato = "COR1"
                Case 3
                    TipoMandato = "B2B"
            End Select
            CuentaEmpresa = oMed.DatosMedio.Cuenta_IBAN
            BicEmpresa = oMed.DatosMedio.BIC
        Else
            ' Same fields and same rules as the branch above, read from the alternative medium
            ' record.
            If Not oMedAlt.Leer(Cabecera.Medio_Cobro) Then
                sMsg = Traduc(8697)
                Return sMsg
            End If
            NifPresentador = oMedAlt.DatosMedio.Nif_Presentandor
            Sufijo_Facturacion = oMedAlt.DatosMedio.Sufijo_Facturacion
            NombrePresentador = oMedAlt.DatosMedio.Nombre_Presentador
            CodigoAgenciaReceptora = oMedAlt.DatosMedio.Agencia_Receptora
            NombreOrdenante = oMedAlt.DatosMedio.Nombre_Ordenante
            CuentaOrdenante = oMedAlt.DatosMedio.Cta_Bancaria_Ingreso
            NifOrdenante = oMedAlt.DatosMedio.Nif_Ordenante
            If oMedAlt.DatosMedio.Persona_Juridica_Fisica = 2 Then
                bPersonaJuridica = True
            Else
                bPersonaJuridica = False
            End If
            CodigoPais = oMedAlt.DatosMedio.Codigo_Pais
            Tipo_Mandato = oMedAlt.DatosMedio.Tipo_Mandato
            Select Case Tipo_Mandato
                Case 1
                    TipoMandato = "CORE"
                Case 2
                    TipoMandato = "COR1"
                Case 3
                    TipoMandato = "B2B"
            End Select
            CuentaEmpresa = oMedAlt.DatosMedio.Cuenta_IBAN
            BicEmpresa = oMedAlt.DatosMedio.BIC
        End If

        doc.CstmrDrctDbtInitn = New CustomerDirectDebitInitiationV02

        Dim gh As GroupHeader39
        gh = New GroupHeader39

        msgId = Cabecera.Identificacion_Mensaje.Trim() 'debe ser único este campo sin espacios en blanco
        ' Characters that QuitarCaracteresMalosSepa removes are stripped after trimming, so the
        ' identifier written may be shorter than the one stored.
        msgId = TextSanitizer.QuitarCaracteresMalosSepa(msgId)
        gh.MsgId = msgId

        Dim InitdDateTime As Date
        Dim initDateTimeAux As Date

        InitdDateTime = Cabecera.Fecha_Y_Hora_Confeccion
        ' The date is rebuilt to drop fractions of a second and mark it Unspecified, so the
        ' serializer writes no time-zone offset. For example, 10:15:30.750 is written as 10:15:30.
        initDateTimeAux = New Date(InitdDateTime.Year, InitdDateTime.Month, InitdDateTime.Day, InitdDateTime.Hour, InitdDateTime.Minute, InitdDateTime.Second, DateTimeKind.Unspecified)
        gh.CreDtTm = initDateTimeAux


        ' No filter; all lines are sorted by Estado_Recibo. A line whose state is not 1 to 4 still
        ' counts in NbOfTxs and CtrlSum but falls into no payment block.
        For Each linFilaSEPA As Remesas_Lineas_SEPARow In Lin(1).Select("", "Estado_Recibo")

            Total_Importe += linFilaSEPA.Importe

            Total_RB += 1

            Select Case linFilaSEPA.Estado_Recibo
                Case 1 'prevista
                    Estado_Recibos(0) = True
                    NumRecibos(0) += 1
                    ImportesRecibos(0) += linFilaSEPA.Importe
                Case 2 'impagados
                    Estado_Recibos(1) = True
                    NumRecibos(1) += 1
                    ImportesRecibos(1) += linFilaSEPA.Importe
                Case 3 'dudosos
                    Estado_Recibos(1) = True
                    NumRecibos(1) += 1
                    ImportesRecibos(1) += linFilaSEPA.Importe
                Case 4 'de baja
                    Estado_Recibos(2) = True
                    NumRecibos(2) += 1
                    ImportesRecibos(2) += linFilaSEPA.Importe
            End Select

        Next

        ' Total_RB only grows by whole steps, so three lines give the text 3.
        gh.NbOfTxs = Total_RB.ToString

        gh.CtrlSumSpecified = True
        ' Math.Round on a Decimal uses banker's rounding. For example, a total of 10.125 is
        ' written as 10.12.
        gh.CtrlSum = Math.Round(Total_Importe, 2)


        Dim pI As New PartyIdentification32
        NombrePresentador = TextSanitizer.QuitarCaracteresMalosSepa(NombrePresentador)
        pI.Nm = NombrePresentador

        Dim p6Choice As New Party6Choice
        Dim org4 As OrganisationIdentification4


        ' A medium whose value is not 2 gets the organisation identification, and a medium with
        ' value 2 gets the person identification. Both carry the same Id and scheme.
        If Not bPersonaJuridica Then

            Dim genericIdent As GenericOrganisationIdentification1
            Dim arrGenericIdent() As GenericOrganisationIdentification1

            org4 = New OrganisationIdentification4
            genericIdent = New GenericOrganisationIdentification1

            DeudorNIF = TextSanitizer.QuitarCaracteresMalosNifSepa(NifPresentador)
            ' The identifier combines the country code, the billing suffix and the presenter's NIF
            ' after cleaning.
            genericIdent.Id = CrearCodigoIdentificador(CodigoPais, Sufijo_Facturacion, DeudorNIF)


            genericIdent.SchmeNm = New OrganisationIdentificationSchemeName1Choice
            ' The scheme name is a proprietary code with the text SEPA.
            genericIdent.SchmeNm.Item = "SEPA"
            genericIdent.SchmeNm.ItemElementName = ItemChoiceType.Prtry

            ' The schema expects an array, so one element is allocated to hold the single
            ' identifier.
            ReDim arrGenericIdent(0)
            arrGenericIdent(0) = genericIdent

            org4.Othr = arrGenericIdent
            p6Choice.Item = org4

            pI.Id = p6Choice
            gh.InitgPty = pI

        Else

            Dim person As PersonIdentification5
            Dim genericIdent As GenericPersonIdentification1
            Dim arrGenericIdent() As GenericPersonIdentification1

            person = New PersonIdentification5
            genericIdent = New GenericPersonIdentification1

            DeudorNIF = TextSanitizer.QuitarCaracteresMalosNifSepa(NifPresentador)
            genericIdent.Id = CrearCodigoIdentificador(CodigoPais, Sufijo_Facturacion, DeudorNIF)

            genericIdent.SchmeNm = New PersonIdentificationSchemeName1Choice
            genericIdent.SchmeNm.Item = "SEPA"
            genericIdent.SchmeNm.ItemElementName = ItemChoiceType1.Prtry

            ReDim arrGenericIdent(0)
            arrGenericIdent(0) = genericIdent

            person.Othr = arrGenericIdent
            p6Choice.Item = person

            pI.Id = p6Choice
            gh.InitgPty = pI


        End If

        doc.CstmrDrctDbtInitn.GrpHdr = gh 'encabezamiento

        Dim PmtInfList As New List(Of PaymentInstructionInformation4)
        ' Blocks are added in group order 1, 2, 3, and only for groups that have receipts. An
        ' empty remittance therefore gets no payment blocks.
        If Estado_Recibos(0) Then
            Dim PmtInf As New PaymentInstructionInformation4
            CrearPagosDirectosSepa(1, NumRecibos(0), ImportesRecibos(0), TipoMandato, NombreOrdenante, CuentaOrdenante, CuentaEmpresa, BicEmpresa, CodigoPais, Sufijo_Facturacion, bPersonaJuridica, NifOrdenante, PmtInf)

            Dim DrctDbtTxInfList As New List(Of DirectDebitTransactionInformation9)

            ' The receipts of the block are chosen by the same group number passed to
            ' CrearPagosDirectosSepa.
            CrearRecibosDirectosSepa(1, DrctDbtTxInfList)

            PmtInf.DrctDbtTxInf = DrctDbtTxInfList.ToArray

            PmtInfList.Add(PmtInf)
        End If

        If Estado_Recibos(1) Then
            Dim PmtInf As New PaymentInstructionInformation4
            CrearPagosDirectosSepa(2, NumRecibos(1), ImportesRecibos(1), TipoMandato, NombreOrdenante, CuentaOrdenante, CuentaEmpresa, BicEmpresa, CodigoPais, Sufijo_Facturacion, bPersonaJuridica, NifOrdenante, PmtInf)

            Dim DrctDbtTxInfList As New List(Of DirectDebitTransactionInformation9)

            CrearRecibosDirectosSepa(2, DrctDbtTxInfList)

            PmtInf.DrctDbtTxInf = DrctDbtTxInfList.ToArray

            PmtInfList.Add(PmtInf)

        End If

        If Estado_Recibos(2) Then
            Dim PmtInf As New PaymentInstructionInformation4
            CrearPagosDirectosSepa(3, NumRecibos(2), ImportesRecibos(2), TipoMandato, NombreOrdenante, CuentaOrdenante, CuentaEmpresa, BicEmpresa, CodigoPais, Sufijo_Facturacion, bPersonaJuridica, NifOrdenante, PmtInf)

            Dim DrctDbtTxInfList As New List(Of DirectDebitTransactionInformation9)

            CrearRecibosDirectosSepa(3, DrctDbtTxInfList)

            PmtInf.DrctDbtTxInf = DrctDbtTxInfList.ToArray

            PmtInfList.Add(PmtInf)
        End If
        doc.CstmrDrctDbtInitn.PmtInf = PmtInfList.ToArray 'pagos

        ' The serializer is built for the runtime type of the document.
        Dim xmlSerial As XmlSerializer = New XmlSerializer(doc.GetType())

        Dim file As FileInfo = New FileInfo(NombreFichero)
        ' Overwriting an existing file needs confirmation, with No as the default button. Any
        ' answer other than Yes returns before anything is deleted or written.
        If file.Exists Then
            Dim Contestacion As DialogResult
            'El fichero indicado ya existe. ¿Desea reemplazarlo?
            CapaUtil.zInterCU.MessageBoxQuestion(Traduc(21628),
                                   MessageBoxButtons.YesNo,
                                   MessageBoxIcon.Question,
                                   MessageBoxDefaultButton.Button2, Contestacion,
                                   zMsgBox.EstiloBasico.Medio, 0, False)
            If Contestacion <> DialogResult.Yes Then
                sMsg = Traduc(21918) 'No se ha generado remesa. Operación cancelada por el usuario
                Return sMsg
            End If
            ' Refresh updates the cached state of the FileInfo after the delete, so file.Create
            ' works on current information.
            file.Delete()
            file.Refresh()
        End If

        Dim fs As FileStream

        Try
            ' A failure here returns the message with the file name. The header is not marked as
            ' issued.
            fs = file.Create()
        Catch errX As Exception
            sMsg = Traduc(21919) & NombreFichero
            Return sMsg
        End Try

        Dim writer As StreamWriter
        ' With UTF16Sepa on, a positive Encoding_Sepa selects that code page through
        ' Encoding.GetEncoding, and otherwise UTF-8 is written without a byte-order mark. With the
        ' option off, Encoding.UTF8 is used, and StreamWriter writes its byte-order mark.
        If AppConfig.Opciones_de_Remesas.UTF16Sepa Then

            If AppConfig.Opciones_de_Remesas.Encoding_Sepa > 0 Then
                writer = New StreamWriter(fs, System.Text.Encoding.GetEncoding(AppConfig.Opciones_de_Remesas.Encoding_Sepa))
            Else
                Dim utf16Encoding As New UTF8Encoding(False)
                writer = New StreamWriter(fs, utf16Encoding)
            End If

        Else
            writer = New StreamWriter(fs, System.Text.Encoding.UTF8) 'codifica a UTF-8
        End If

        ' The encoding named in the XML declaration follows the writer's encoding chosen above.
        xmlSerial.Serialize(writer, doc)

        ' Closing the writer flushes the serialized XML to the file.
        writer.Close()
        fs.Close()
        writer.Dispose()
        fs.Dispose()

        If sMsg = "" Then
            ' Only the first generation marks the remittance as issued and stamps the issue time.
            ' Generating the file again rewrites it but keeps the original stamp.
            If Not Cabecera.Remesa_Emitida Then
                ' PermitirRecursividadEG is raised only for the duration of this save and lowered
                ' right after.
                PermitirRecursividadEG = True
                Cabecera.Remesa_Emitida = True

                Dim CreationDateTime2 As Date = DateTime.Now

                ' Local time with milliseconds dropped.
                Cabecera.Fecha_Y_Hora_Emision = New Date(CreationDateTime2.Year, CreationDateTime2.Month, CreationDateTime2.Day, CreationDateTime2.Hour, CreationDateTime2.Minute, CreationDateTime2.Second)
                ' The result of Grabar is not tested. sMsg takes CadenaExcepcion instead, so
                ' whatever that holds after the save becomes the return value.
                MyBase.Grabar(False, True, True, True)

                sMsg = CadenaExcepcion

                PermitirRecursividadEG = False
            End If

        End If

        Return sMsg

    End Function

End Class
