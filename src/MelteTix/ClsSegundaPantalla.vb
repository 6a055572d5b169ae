' Manages the configuration dataset for a second display: one header row of settings, a voice list
' and an ordered presentation list of image and video files. Cargar reads the configuration file,
' makes sure a header row exists, fills the voice table and only then sets mDtCabecera, so the
' ColumnChanged validation runs against a header row that is already set. InsertarImagenes and
' InsertarVideos add presentation rows, either at the end or pushing later rows down to make room.
' Guardar writes the dataset back to the same file without the voice rows whose index is above
' zero.
Imports System.IO
Imports System.Speech.Synthesis
Imports System.Text

Public Class ClsSegundaPantalla
    Dim WithEvents mDsConfig As DsSegundaPantalla
    Dim WithEvents mDrCabecera As DsSegundaPantalla.SegundaPantallaCabeceraRow
    Dim WithEvents mDtCabecera As DsSegundaPantalla.SegundaPantallaCabeceraDataTable
    ''' <summary>
    ''' Starts True and stays True until a load finds at least one header row or Guardar runs.
    ''' </summary>
    Dim mConfiguracionInexistente As Boolean

    Public Sub New(Ds As DsSegundaPantalla)
        mDsConfig = Ds
        mConfiguracionInexistente = True
    End Sub


    ''' <summary>
    ''' Each file is first opened as an image to prove it loads. Files that fail get no row and are
    ''' listed in cadError under a translated heading. A negative OrdenLineaSeleccionada appends the
    ''' files. Zero or more inserts them starting at that Orden.
    ''' </summary>
    Public Sub InsertarImagenes(Ficheros() As String, ByRef cadError As String, OrdenLineaSeleccionada As Decimal)
        cadError = ""
        Dim sb As New StringBuilder
        Dim DRAPenter As DsSegundaPantalla.SegundaPantallaPresentacionRow()
        Dim InsertarEnMedio As Boolean = OrdenLineaSeleccionada >= 0
        If InsertarEnMedio Then
            ' This snapshot is taken before any row is added, so only rows that already existed
            ' are shifted afterwards and the new rows are not.
            DRAPenter = CType(mDsConfig.SegundaPantallaPresentacion.Select(String.Format("Orden >= '{0}'", OrdenLineaSeleccionada)), DsSegundaPantalla.SegundaPantallaPresentacionRow())
        End If
        Dim drMaxLinea = mDsConfig.SegundaPantallaPresentacion.Select("", "Linea Desc")
        Dim MaxLinea As Decimal = 1
        If drMaxLinea.Length > 0 Then
            ' Linea always takes a fresh value above the current maximum. If the highest Linea is
            ' 7, the new rows get 8, 9 and so on.
            MaxLinea = CType(drMaxLinea(0), DsSegundaPantalla.SegundaPantallaPresentacionRow).Linea + 1
        End If
        Dim Contador As Integer = 0
        For Each Fic In Ficheros
            Try
                Dim IMG As Image = Image.FromFile(Fic)
                IMG.Dispose()
                Dim OrdenLinea As Decimal
                If InsertarEnMedio Then
                    ' With a selection of 4 and three loadable files, the new rows get Orden 4, 5
                    ' and 6. Contador ends at 3, so the older rows from Orden 4 upward move up by
                    ' 3.
                    OrdenLinea = OrdenLineaSeleccionada + Contador
                    Contador += 1
                Else
                    ' When appending, Orden is simply the new Linea.
                    OrdenLinea = MaxLinea
                End If
                mDsConfig.SegundaPantallaPresentacion.AddSegundaPantallaPresentacionRow(MaxLinea, OrdenLinea, 0, Fic, 3, 0, 3)
                MaxLinea += 1
            Catch ex As Exception
                If sb.Length = 0 Then sb.AppendLine(Traducs.Traducs.Traduc(8779))
                sb.AppendLine(Fic)
            End Try
        Next
        ' Contador counts only the files that loaded, so a failed image does not shift the
        ' existing rows.
        If Contador > 0 Then 'AJUSTAR ÓRDENES DE LÍNEAS
            If DRAPenter IsNot Nothing Then
                For Each DrAjuste In DRAPenter
                    With DrAjuste
                        .Orden += Contador
                    End With
                Next
            End If
        End If
        cadError = sb.ToString
    End Sub

    ''' <summary>
    ''' Works like InsertarImagenes but does not check the files, so every file gets a row. It
    ''' passes 1 and 999 where images pass 0 and 3.
    ''' </summary>
    Public Sub InsertarVideos(Ficheros() As String, OrdenLineaSeleccionada As Decimal)
        Dim DRAPenter As DsSegundaPantalla.SegundaPantallaPresentacionRow()
        Dim InsertarEnMedio As Boolean = OrdenLineaSeleccionada >= 0
        If InsertarEnMedio Then
            DRAPenter = CType(mDsConfig.SegundaPantallaPresentacion.Select(String.Format("Orden >= '{0}'", OrdenLineaSeleccionada)), DsSegundaPantalla.SegundaPantallaPresentacionRow())
        End If
        Dim Contador As Integer = 0
        Dim drMaxLinea = mDsConfig.SegundaPantallaPresentacion.Select("", "Linea Desc")
        Dim MaxLinea As Decimal = 1
        If drMaxLinea.Length > 0 Then
            MaxLinea = CType(drMaxLinea(0), DsSegundaPantalla.SegundaPantallaPresentacionRow).Linea + 1
        End If
        For Each Fic In Ficheros
            Dim OrdenLinea As Decimal
            If InsertarEnMedio Then
                OrdenLinea = OrdenLineaSeleccionada + Contador
                Contador += 1
            Else
                OrdenLinea = MaxLinea
            End If
            mDsConfig.SegundaPantallaPresentacion.AddSegundaPantallaPresentacionRow(MaxLinea, OrdenLinea, 1, Fic, 999, 0, 3)
            MaxLinea += 1
        Next
        If Contador > 0 Then 'AJUSTAR ÓRDENES DE LÍNEAS
            If DRAPenter IsNot Nothing Then
                For Each DrAjuste In DRAPenter
                    With DrAjuste
                        .Orden += Contador
                    End With
                Next
            End If
        End If
    End Sub

    Public ReadOnly Property ConfiguracionInexistente As Boolean
        Get
            Return mConfiguracionInexistente
        End Get
    End Property

    Public Sub Cargar()
        ' The path is relative, so it resolves against the current working directory.
        If File.Exists("SuTurno.renverelConf") Then
            Try
                mDsConfig.ReadXml("SuTurno.renverelConf")
                mConfiguracionInexistente = False
            Catch ex As Exception
                mConfiguracionInexistente = True
            End Try
        End If
        Dim drCab = mDsConfig.SegundaPantallaCabecera.Select
        ' The header row count decides the result, so it overrides what the read attempt set.
        mConfiguracionInexistente = drCab.Length = 0
        If mConfiguracionInexistente Then
            mDrCabecera = mDsConfig.SegundaPantallaCabecera.AddSegundaPantallaCabeceraRow(1, "", &HCB20, CShort(2), False, CType(Pantallas.TipoVoz.SinVoz, Short), CType(Pantallas.TipoVoz.SinVoz, Short), False, 0, 20, 1, 0, -1)
        Else
            mDrCabecera = CType(drCab(0), DsSegundaPantalla.SegundaPantallaCabeceraRow)
        End If
        ' Adds the two fixed voice entries if the loaded file lacks them.
        If mDsConfig.Voces.FindByIndex(CType(Pantallas.TipoVoz.SinVoz, Short)) Is Nothing Then mDsConfig.Voces.AddVocesRow(CType(Pantallas.TipoVoz.SinVoz, Short), "SIN VOZ", "")
        If mDsConfig.Voces.FindByIndex(CType(Pantallas.TipoVoz.SonidoÚnico, Short)) Is Nothing Then mDsConfig.Voces.AddVocesRow(Pantallas.TipoVoz.SonidoÚnico, "SONIDO ÚNICO", "")
        Dim idVoz As Short = 1
        ' Installed voices are numbered from 1 again on each load. Guardar drops rows with an
        ' index above zero before writing, so these are not saved to the file.
        Using ss As SpeechSynthesizer = New SpeechSynthesizer()
            For Each voice As InstalledVoice In ss.GetInstalledVoices()
                mDsConfig.Voces.AddVocesRow(idVoz, voice.VoiceInfo.Name, voice.VoiceInfo.Id)
                idVoz += 1
            Next
        End Using

        ' This is assigned last, so the ColumnChanged handler only starts once mDrCabecera exists.
        mDtCabecera = mDsConfig.SegundaPantallaCabecera


    End Sub

    ''' <summary>
    ''' Accepts pending voice changes and keeps a copy. It then deletes the voice rows with an index
    ''' above zero, writes the file and merges the copy back into the table.
    ''' </summary>
    Public Sub Guardar()
        mDsConfig.Voces.AcceptChanges()
        Dim tVoces = CType(mDsConfig.Voces.Copy, DsSegundaPantalla.VocesDataTable)
        Dim DrVoces = mDsConfig.Voces.Select("index >0")
        For Each rVoces As DsSegundaPantalla.VocesRow In DrVoces
            rVoces.Delete()
        Next
        mDsConfig.WriteXml("SuTurno.renverelConf")
        mDsConfig.Voces.Merge(tVoces)
        tVoces.AcceptChanges()
        mConfiguracionInexistente = False
    End Sub

    ''' <summary>
    ''' First clears the column error, then sets a message if the value is out of range. Puerto must
    ''' be between 1 and 65535. IdPantalla must be between 1 and the number of screens connected at
    ''' that moment.
    ''' </summary>
    Private Sub dtCabecera_ColumnChanged(sender As Object, e As DataColumnChangeEventArgs) Handles mDtCabecera.ColumnChanged
        With mDrCabecera
            .SetColumnError(e.Column, "")
            If e.Column.ColumnName = "Puerto" Then
                Dim PuertoMaximo As Integer = 65535
                If (.Puerto < 1 OrElse .Puerto > PuertoMaximo) Then .SetColumnError(e.Column, "EL NÚMERO DE PUERTO DEBE ESTAR ENTRE 1 Y " & PuertoMaximo.ToString)
            End If
            If e.Column.ColumnName = "IdPantalla" Then
                Dim NumeroPantallasConectadas As Integer = Screen.AllScreens.Count
                If .IdPantalla < 1 Or .IdPantalla > NumeroPantallasConectadas Then .SetColumnError(e.Column, $"Solo dispone de {NumeroPantallasConectadas} pantalla(s) conectadas")
            End If
        End With
    End Sub

End Class
