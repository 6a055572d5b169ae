' The form's browse buttons all share one click handler, which uses a single shared file dialog to
' let the user pick a file and writes the chosen full path into the text box paired with the
' clicked button. The handler finds the target text box by the button's Name, not by a reference,
' so the Name strings in the Select Case must match the designer names exactly. Each click first
' resets the dialog's start folder to a default, then, if the paired text box already holds a path
' to an existing folder, starts from that folder instead. The translation override runs the base
' translation first, then sets the captions of labels, tabs and option items from Traduc keys, so
' the captions set here replace any the base set on the same controls.
Imports Traducs.Traducs

Partial Class BlockSettingsForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' A button gets this behaviour only if its Click event is attached to this handler and its
    ''' Name matches one of the Case strings below; any other Name falls through the Select Case
    ''' without showing the dialog.
    ''' </summary>
    Private Sub OnPathButtonClick(sender As Object, e As EventArgs)
        ' The implicit cast from Object needs Option Strict Off, and a sender that is not a Button
        ' throws InvalidCastException here before anything else runs.
        Dim btn As Button = sender
        ' The dialog is one shared instance, so its InitialDirectory would otherwise keep the
        ' folder from the last button used; resetting it on every click makes the default apply
        ' unless the paired text box supplies a better folder.
        ImportFileDialog.InitialDirectory = CapaUtil.zClsAplicacion.Rutas.DatosClientes(-1, "")
        Dim TextoFinal As String
        ' Cases 1 to 9 fill TextEditor1 to TextEditor9; cases 10 to 18 fill editors whose names do
        ' not follow that numbering. Every case repeats the same steps, so a change to the folder
        ' logic has to be made in all eighteen.
        Select Case btn.Name
            Case "TellaNoBotonSinFoco1"
                ' Trim keeps leading or trailing spaces in a typed or pasted path from ending up
                ' in the folder name derived below.
                TextoFinal = TextEditor1.Text.Trim

                ' Contains("\") guarantees LastIndexOf below finds a separator, so Substring never
                ' receives -1; a bare file name with no folder part keeps the default start
                ' folder.
                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    ' Keeps everything before the last backslash, for example "C:\Datos\in.txt"
                    ' has its last backslash at index 8 and gives "C:\Datos", and "C:\Datos\"
                    ' gives "C:\Datos" as well.
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    ' DirectoryExists returns False for a folder that is missing or for a
                    ' malformed path, so a stale or mistyped entry leaves the default start folder
                    ' in place instead of failing.
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                ' On Cancel the text box keeps its previous content; only OK overwrites it.
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    ' FileName is the full path, so the next click on this button derives its
                    ' start folder from the file just chosen.
                    TextEditor1.Text = ImportFileDialog.FileName
                End If
            ' Same steps as the case above, bound to TextEditor2; the button name's number and the
            ' editor name's number match only for cases 1 to 9.
            Case "TellaNoBotonSinFoco2"
                TextoFinal = TextEditor2.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    TextEditor2.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco3"
                TextoFinal = TextEditor3.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    TextEditor3.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco4"
                TextoFinal = TextEditor4.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    TextEditor4.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco5"
                TextoFinal = TextEditor5.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    TextEditor5.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco6"
                TextoFinal = TextEditor6.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    TextEditor6.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco7"
                TextoFinal = TextEditor7.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    TextEditor7.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco8"
                TextoFinal = TextEditor8.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    TextEditor8.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco9"
                TextoFinal = TextEditor9.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    TextEditor9.Text = ImportFileDialog.FileName
                End If
            ' From here on the button's number says nothing about the editor it fills; for example
            ' TellaNoBotonSinFoco10 writes to Field5TextEditorA and TellaNoBotonSinFoco13 to
            ' FirstTextEditor, so the pairings must be checked against the designer when controls
            ' are renamed.
            Case "TellaNoBotonSinFoco10"
                TextoFinal = Field5TextEditorA.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    Field5TextEditorA.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco11"
                TextoFinal = Field5TextEditorB.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    Field5TextEditorB.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco12"
                ' TellaNoBotonSinFoco12 fills Field6TextEditorB; nothing in this handler fills a
                ' Field6TextEditorA.
                TextoFinal = Field6TextEditorB.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    Field6TextEditorB.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco13"
                TextoFinal = FirstTextEditor.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    FirstTextEditor.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco14"
                ' Cases 14, 16 and 18 fill the FicheroRapport7, 8 and 9 editors, with cases 15 and
                ' 17 in between filling ItemTextEditor01 and FilePathTextEditor.
                TextoFinal = FicheroRapport7TellaNoEditorTexto.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    FicheroRapport7TellaNoEditorTexto.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco15"
                TextoFinal = ItemTextEditor01.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    ItemTextEditor01.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco16"
                TextoFinal = FicheroRapport8TellaNoEditorTexto.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    FicheroRapport8TellaNoEditorTexto.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco17"
                TextoFinal = FilePathTextEditor.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    FilePathTextEditor.Text = ImportFileDialog.FileName
                End If
            Case "TellaNoBotonSinFoco18"
                ' The last case; a new browse button needs its own Case here with its exact Name,
                ' or it will do nothing when clicked.
                TextoFinal = FicheroRapport9TellaNoEditorTexto.Text.Trim

                If TextoFinal <> "" AndAlso TextoFinal.Contains("\") Then
                    TextoFinal = TextoFinal.Substring(0, TextoFinal.LastIndexOf("\"c))
                    If My.Computer.FileSystem.DirectoryExists(TextoFinal) Then
                        ImportFileDialog.InitialDirectory = TextoFinal
                    End If
                End If
                If ImportFileDialog.ShowDialog() = DialogResult.OK Then
                    FicheroRapport9TellaNoEditorTexto.Text = ImportFileDialog.FileName
                End If
        End Select

    End Sub

#Region "Traducción"

    ''' <summary>
    ''' Most keys are shared by a group of labels that appear once per tab or section, so the same
    ''' caption repeats across the tabs; changing one key in a group changes a label on only one of
    ''' them.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        ' Called first so that every caption assigned below overrides whatever the base
        ' translation leaves on the same control.
        MyBase.TraducirFormulario()


        ' Key 539 is shared by nine labels; the other groups below follow the same pattern, with a
        ' key repeated across the corresponding labels of each section.
        FieldC4ValueLabel.Text = Traduc(539)
        Label19.Text = Traduc(539)
        Label31.Text = Traduc(539)
        EndValueLabel.Text = Traduc(539)
        Label63.Text = Traduc(539)
        ReportDetailValueLabel.Text = Traduc(539)
        Label81.Text = Traduc(539)
        ItemLabel18.Text = Traduc(539)
        ItemLabel34.Text = Traduc(539)

        Label2.Text = Traduc(541)
        Label34.Text = Traduc(541)
        Label4.Text = Traduc(541)
        Label50.Text = Traduc(541)
        ItemLabel01.Text = Traduc(541)
        ItemLabel12.Text = Traduc(541)
        ItemLabel28.Text = Traduc(541)

        ' These two labels take key 541 too, so they show the same caption as the group just
        ' above.
        Posicion1Label.Text = Traduc(541)
        WidthLabel.Text = Traduc(541)

        Label14.Text = Traduc(542)
        Label27.Text = Traduc(542)
        Label43.Text = Traduc(542)
        Label59.Text = Traduc(542)
        Label75.Text = Traduc(542)
        ItemLabel04.Text = Traduc(542)
        ItemLabel20.Text = Traduc(542)

        RegistrosLabel.Text = Traduc(542)
        ItemLabel36.Text = Traduc(542)

        Label23.Text = Traduc(543)
        Label39.Text = Traduc(543)
        FieldValueLabel.Text = Traduc(543)
        Label71.Text = Traduc(543)
        ItemLabel08.Text = Traduc(543)
        Label9.Text = Traduc(543)

        SeparadoresLabel.Text = Traduc(543)
        ItemLabel24.Text = Traduc(543)
        SeparatorStartLabel.Text = Traduc(543)

        ' Tabs are addressed by position, and indices 0 through 8 are all assigned in this method,
        ' so the tab control must hold at least nine tabs, and reordering tabs in the designer
        ' moves each caption onto a different tab.
        TabEditor.Tabs(6).Text = Traduc(544)

        ' A fixed literal, not a Traduc key, so this tab caption stays the same in every language.
        TabEditor.Tabs(8).Text = "Capturas TPV"


        Fichero1Label.Text = Traduc(545)
        Label1.Text = Traduc(545)
        Label3.Text = Traduc(545)
        Label33.Text = Traduc(545)
        Label49.Text = Traduc(545)
        Label65.Text = Traduc(545)
        ItemLabel17.Text = Traduc(545)
        ItemLabel33.Text = Traduc(545)

        Label128.Text = Traduc(545)
        ' Tabs 0 and 1 get keys 546 and 547; the remaining tab captions are spread through the
        ' method, so all nine indices have to be checked together when tabs are added or moved.
        TabEditor.Tabs(0).Text = Traduc(546)
        TabEditor.Tabs(1).Text = Traduc(547)


        SeparatorsValueLabel.Text = Traduc(548)
        Label13.Text = Traduc(548)
        Label26.Text = Traduc(548)
        Label42.Text = Traduc(548)
        Label58.Text = Traduc(548)
        Label74.Text = Traduc(548)
        ItemLabel11.Text = Traduc(548)
        ItemLabel27.Text = Traduc(548)
        SeparatorNameLabel.Text = Traduc(548)

        ' Labels that get a key of their own, such as this one, appear once on the form rather
        ' than in every section.
        CampoC4Label.Text = Traduc(549)


        Label11.Text = Traduc(550)

        SeparatorValueLabel.Text = Traduc(551)
        Label24.Text = Traduc(551)
        Label40.Text = Traduc(551)
        StartValueLabel.Text = Traduc(551)
        Label72.Text = Traduc(551)
        ItemLabel09.Text = Traduc(551)
        ItemLabel25.Text = Traduc(551)
        SeparatorEndLabel.Text = Traduc(551)

        Label18.Text = Traduc(552)
        Label30.Text = Traduc(552)
        Label46.Text = Traduc(552)
        Label62.Text = Traduc(552)
        Label78.Text = Traduc(552)
        ItemLabel07.Text = Traduc(552)
        ItemLabel23.Text = Traduc(552)
        RecordsValueLabel.Text = Traduc(552)
        ItemLabel39.Text = Traduc(552)

        LineaC4Label.Text = Traduc(553)
        Label16.Text = Traduc(554)


        Label28.Text = Traduc(555)
        Label44.Text = Traduc(555)
        Label60.Text = Traduc(555)
        LineValueLabel.Text = Traduc(555)
        ItemLabel05.Text = Traduc(555)
        ItemLabel21.Text = Traduc(555)
        LinesPerBlockValueLabel.Text = Traduc(555)
        ItemLabel37.Text = Traduc(555)


        Label17.Text = Traduc(556)
        Label29.Text = Traduc(556)
        ReportValueLabel.Text = Traduc(556)
        Label61.Text = Traduc(556)
        Label77.Text = Traduc(556)
        ItemLabel06.Text = Traduc(556)
        ItemLabel22.Text = Traduc(556)


        ' These two labels reuse key 556, the same caption as the group above, and so does not
        ' follow the 555 group they come after.
        NLineasBloqueLabel.Text = Traduc(556)
        ItemLabel38.Text = Traduc(556)

        ' Tab 2 uses key 13604 and tab 7 below uses key 13491, outside the block of keys used for
        ' the rest of the form.
        TabEditor.Tabs(2).Text = Traduc(13604)

        PositionValueLabel.Text = Traduc(558)
        Label21.Text = Traduc(558)
        Label37.Text = Traduc(558)
        Label53.Text = Traduc(558)
        Label69.Text = Traduc(558)
        Label7.Text = Traduc(558)
        ItemLabel15.Text = Traduc(558)
        ItemLabel31.Text = Traduc(558)
        LengthLabel.Text = Traduc(558)
        FinC4Label.Text = Traduc(559)

        Label6.Text = Traduc(560)


        FinB1Label.Text = Traduc(561)
        Label15.Text = Traduc(561)
        Label36.Text = Traduc(561)
        Label52.Text = Traduc(561)
        Label68.Text = Traduc(561)
        ItemLabel14.Text = Traduc(561)
        ItemLabel30.Text = Traduc(561)
        OffsetLabel.Text = Traduc(561)

        FileValueLabel.Text = Traduc(562)
        Label10.Text = Traduc(562)
        Label35.Text = Traduc(562)
        Label5.Text = Traduc(562)
        Label51.Text = Traduc(562)
        ItemLabel02.Text = Traduc(562)
        ItemLabel13.Text = Traduc(562)
        ItemLabel29.Text = Traduc(562)
        HeightLabel.Text = Traduc(562)

        IniC4Label.Text = Traduc(563)

        Label8.Text = Traduc(564)


        IniB1Label.Text = Traduc(565)
        Label22.Text = Traduc(565)
        Label38.Text = Traduc(565)
        Label54.Text = Traduc(565)
        Label70.Text = Traduc(565)
        ItemLabel16.Text = Traduc(565)
        ItemLabel32.Text = Traduc(565)


        ' CountLabel shares key 565 with the group just above it.
        CountLabel.Text = Traduc(565)


        Label20.Text = Traduc(566)
        Label32.Text = Traduc(566)
        Label48.Text = Traduc(566)
        Label64.Text = Traduc(566)
        Label80.Text = Traduc(566)
        ItemLabel03.Text = Traduc(566)
        ItemLabel19.Text = Traduc(566)
        Rapport1Label.Text = Traduc(566)
        ItemLabel35.Text = Traduc(566)


        ' Tab 5 is captioned here; tabs 3, 4 and 7 are captioned after the last label group.
        TabEditor.Tabs(5).Text = Traduc(567)


        Label12.Text = Traduc(569)
        Label25.Text = Traduc(569)
        Label41.Text = Traduc(569)
        EndDataValueLabel.Text = Traduc(569)
        Label73.Text = Traduc(569)
        ItemLabel10.Text = Traduc(569)
        ItemLabel26.Text = Traduc(569)

        SeparadorLabel.Text = Traduc(569)
        SeparatorStepLabel.Text = Traduc(569)

        TabEditor.Tabs(3).Text = Traduc(570)
        TabEditor.Tabs(4).Text = Traduc(571)
        TabEditor.Tabs(7).Text = Traduc(13491)

        ' Option items are addressed by position, and each of the nine option editors maps item 0
        ' to key 557, item 1 to key 540 and item 2 to key 568, so every one needs at least three
        ' items, and reordering items in the designer would put the wrong caption on each choice.
        OptionEditorA.Items(0).DisplayText = Traduc(557)
        OptionEditorA.Items(1).DisplayText = Traduc(540)
        OptionEditorA.Items(2).DisplayText = Traduc(568)

        ' The same three-key mapping is repeated for every option editor; all nine must keep their
        ' items in the same order for the captions to match the choices.
        Accion2TellaNoEditorOption.Items(0).DisplayText = Traduc(557)
        Accion2TellaNoEditorOption.Items(1).DisplayText = Traduc(540)
        Accion2TellaNoEditorOption.Items(2).DisplayText = Traduc(568)

        Accion3TellaNoEditorOption.Items(0).DisplayText = Traduc(557)
        Accion3TellaNoEditorOption.Items(1).DisplayText = Traduc(540)
        Accion3TellaNoEditorOption.Items(2).DisplayText = Traduc(568)

        Accion4TellaNoEditorOption.Items(0).DisplayText = Traduc(557)
        Accion4TellaNoEditorOption.Items(1).DisplayText = Traduc(540)
        Accion4TellaNoEditorOption.Items(2).DisplayText = Traduc(568)

        Accion5TellaNoEditorOption.Items(0).DisplayText = Traduc(557)
        Accion5TellaNoEditorOption.Items(1).DisplayText = Traduc(540)
        Accion5TellaNoEditorOption.Items(2).DisplayText = Traduc(568)

        Accion6TellaNoEditorOption.Items(0).DisplayText = Traduc(557)
        Accion6TellaNoEditorOption.Items(1).DisplayText = Traduc(540)
        Accion6TellaNoEditorOption.Items(2).DisplayText = Traduc(568)

        OptionEditorB.Items(0).DisplayText = Traduc(557)
        OptionEditorB.Items(1).DisplayText = Traduc(540)
        OptionEditorB.Items(2).DisplayText = Traduc(568)

        FirstOptionEditor.Items(0).DisplayText = Traduc(557)
        FirstOptionEditor.Items(1).DisplayText = Traduc(540)
        FirstOptionEditor.Items(2).DisplayText = Traduc(568)

        ' The last of the nine option editors; a new option editor gets translated captions only
        ' if a block like this one is added for it.
        SecondOptionEditor.Items(0).DisplayText = Traduc(557)
        SecondOptionEditor.Items(1).DisplayText = Traduc(540)
        SecondOptionEditor.Items(2).DisplayText = Traduc(568)

    End Sub

#End Region

End Class
