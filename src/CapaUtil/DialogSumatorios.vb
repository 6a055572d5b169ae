' Lets the user switch count, sum, average, maximum and minimum totals on or off for one grid
' column, changing the column's band directly as each box is ticked. Seleccionar must run first:
' it stores the column that every handler reads, ticks the boxes whose summaries already exist,
' disables the types that do not fit the column's data type, and then shows the form. Each
' CheckedChanged handler builds a key from the column key and the summary type, adds or reuses
' that summary, and records it in the dictionary so that unticking removes the same object.
Imports Infragistics.Win.UltraWinGrid

Public Class DialogSumatorios
    ''' <summary>
    ''' Maps each checkbox to the summary it controls. Every Else branch reads its entry without
    ''' checking, so a box must have an entry before it is unticked.
    ''' </summary>
    Dim sumatorioXCheckbox As Dictionary(Of CheckBox, SummarySettings) = New Dictionary(Of CheckBox, SummarySettings)

    Dim mUgColumna As UltraGridColumn
    Dim Init As Boolean = False
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Runs after InitializeComponent because it writes to controls that only exist once the
        ' designer code has built them.
        TraducirControl()
    End Sub


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Nothing is undone on close, because the handlers have already applied every change to
        ' the band.
        Me.Close()
    End Sub

    Public Overloads Sub Seleccionar(ByVal ugColumna As Infragistics.Win.UltraWinGrid.UltraGridColumn)
        ' Set before the loop, because ticking a box below raises its CheckedChanged handler,
        ' which reads this field.
        mUgColumna = ugColumna

        ' Each Checked = True raises the matching handler. If the summary carries the key the
        ' handlers build, the handler takes its Exists branch and registers the summary in the
        ' dictionary, so it can be removed later.
        For Each item As SummarySettings In mUgColumna.Band.Summaries
            ' Summaries for other columns on the same band are skipped by comparing column
            ' indexes.
            If item.SourceColumn.Index = mUgColumna.Index Then
                Select Case item.SummaryType
                    Case SummaryType.Average
                        CheckBoxMedia.Checked = True

                    Case SummaryType.Count
                        CheckBoxContar.Checked = True
                    Case SummaryType.Maximum
                        CheckBoxMaximo.Checked = True
                    Case SummaryType.Minimum
                        CheckBoxMinimo.Checked = True
                    Case SummaryType.Sum
                        CheckBoxSumar.Checked = True
                End Select
            End If
        Next

        CheckBoxContar.Enabled = True

        ' Text columns keep count, maximum and minimum, Boolean columns keep only count, and date
        ' columns keep count, maximum and minimum.
        If mUgColumna.DataType Is GetType(String) Then
            CheckBoxMedia.Enabled = False
            CheckBoxSumar.Enabled = False
        ElseIf mUgColumna.DataType Is GetType(Boolean) Then
            CheckBoxMedia.Enabled = False
            CheckBoxMaximo.Enabled = False
            CheckBoxMinimo.Enabled = False
            CheckBoxSumar.Enabled = False

        ElseIf mUgColumna.DataType Is GetType(DateTime) Or mUgColumna.DataType Is GetType(Date) Then
            CheckBoxMedia.Enabled = False
            CheckBoxSumar.Enabled = False

        End If

        ' Replaces the generic title set in TraducirControl with one naming the column's header.
        Me.Text = "Totales '" & mUgColumna.Header.Caption & "'"

        ' Shown only after the boxes reflect the band's current summaries.
        zInterCU.MostrarFormulario(Me, Nothing)

    End Sub

    Private Sub CheckBoxContar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxContar.CheckedChanged
        If CheckBoxContar.Checked Then
            Dim SummaryType As SummaryType = Infragistics.Win.UltraWinGrid.SummaryType.Count

            ' The key is the column key followed by the summary type's integer value. This gives
            ' each column one key per type, and ticking again finds an existing summary instead of
            ' adding a second one.
            Dim key As String = mUgColumna.Key & CInt(SummaryType).ToString()
            If Not mUgColumna.Band.Summaries.Exists(key) Then

                Dim sum As SummarySettings = mUgColumna.Band.Summaries.Add(key, SummaryType, mUgColumna)

                sum.Key = key
                ' The format 0 shows the count as a whole number.
                sum.DisplayFormat = "Contador {0:0}"

                sumatorioXCheckbox.Add(CheckBoxContar, sum)
            Else
                ' Reached when the summary already exists on the band, for example when ticked
                ' from Seleccionar. The summary is reused rather than added again.
                Dim sum As SummarySettings = mUgColumna.Band.Summaries(key)

                ' Dictionary.Add throws on a duplicate key, so the entry is added only if it is
                ' missing.
                If Not sumatorioXCheckbox.ContainsKey(CheckBoxContar) Then
                    sumatorioXCheckbox.Add(CheckBoxContar, sum)
                End If
            End If


        Else
            ' Removes the exact object registered for this box, then drops the entry so a later
            ' tick creates or finds it anew.
            mUgColumna.Band.Summaries.Remove(sumatorioXCheckbox(CheckBoxContar))
            sumatorioXCheckbox.Remove(CheckBoxContar)
        End If
    End Sub

    Private Sub CheckBoxSumar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSumar.CheckedChanged
        If CheckBoxSumar.Checked Then
            Dim SummaryType As SummaryType = Infragistics.Win.UltraWinGrid.SummaryType.Sum


            Dim key As String = mUgColumna.Key & CInt(SummaryType).ToString()

            If Not mUgColumna.Band.Summaries.Exists(key) Then
                Dim sum As SummarySettings = mUgColumna.Band.Summaries.Add(key, SummaryType, mUgColumna)

                sum.Key = key
                ' 0.##### shows up to five decimals and drops trailing zeros, so 12.50 displays as
                ' "Suma 12.5" and 3 as "Suma 3".
                sum.DisplayFormat = "Suma {0:0.#####}"

                sumatorioXCheckbox.Add(CheckBoxSumar, sum)
            Else
                Dim sum As SummarySettings = mUgColumna.Band.Summaries(key)

                If Not sumatorioXCheckbox.ContainsKey(CheckBoxSumar) Then
                    sumatorioXCheckbox.Add(CheckBoxSumar, sum)
                End If
            End If

        Else
            mUgColumna.Band.Summaries.Remove(sumatorioXCheckbox(CheckBoxSumar))
            sumatorioXCheckbox.Remove(CheckBoxSumar)

        End If
    End Sub


    Private Sub CheckBoxMedia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMedia.CheckedChanged
        If CheckBoxMedia.Checked Then
            Dim SummaryType As SummaryType = Infragistics.Win.UltraWinGrid.SummaryType.Average

            Dim key As String = mUgColumna.Key & CInt(SummaryType).ToString()

            If Not mUgColumna.Band.Summaries.Exists(key) Then
                Dim sum As SummarySettings = mUgColumna.Band.Summaries.Add(key, SummaryType, mUgColumna)

                sum.Key = key
                ' Uses the same up-to-five-decimals format as the sum.
                sum.DisplayFormat = "Media {0:0.#####}"

                sumatorioXCheckbox.Add(CheckBoxMedia, sum)
            Else
                Dim sum As SummarySettings = mUgColumna.Band.Summaries(key)

                If Not sumatorioXCheckbox.ContainsKey(CheckBoxMedia) Then
                    sumatorioXCheckbox.Add(CheckBoxMedia, sum)
                End If
            End If
        Else
            mUgColumna.Band.Summaries.Remove(sumatorioXCheckbox(CheckBoxMedia))
            sumatorioXCheckbox.Remove(CheckBoxMedia)

        End If
    End Sub

    Private Sub CheckBoxMaximo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMaximo.CheckedChanged
        If CheckBoxMaximo.Checked Then
            Dim SummaryType As SummaryType = Infragistics.Win.UltraWinGrid.SummaryType.Maximum

            Dim key As String = mUgColumna.Key & CInt(SummaryType).ToString()

            If Not mUgColumna.Band.Summaries.Exists(key) Then
                Dim sum As SummarySettings = mUgColumna.Band.Summaries.Add(key, SummaryType, mUgColumna)

                sum.Key = key
                ' A plain {0} keeps the default formatting of the column's type, which suits text
                ' and date columns as well as numbers.
                sum.DisplayFormat = "Máximo {0}"

                sumatorioXCheckbox.Add(CheckBoxMaximo, sum)
            Else
                Dim sum As SummarySettings = mUgColumna.Band.Summaries(key)

                If Not sumatorioXCheckbox.ContainsKey(CheckBoxMaximo) Then
                    sumatorioXCheckbox.Add(CheckBoxMaximo, sum)
                End If
            End If
        Else
            mUgColumna.Band.Summaries.Remove(sumatorioXCheckbox(CheckBoxMaximo))
            sumatorioXCheckbox.Remove(CheckBoxMaximo)

        End If
    End Sub

    Private Sub CheckBoxMinimo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMinimo.CheckedChanged
        If CheckBoxMinimo.Checked Then
            Dim SummaryType As SummaryType = Infragistics.Win.UltraWinGrid.SummaryType.Minimum

            Dim key As String = mUgColumna.Key & CInt(SummaryType).ToString()

            If Not mUgColumna.Band.Summaries.Exists(key) Then
                Dim sum As SummarySettings = mUgColumna.Band.Summaries.Add(key, SummaryType, mUgColumna)

                sum.Key = key
                ' Uses the same plain placeholder as the maximum, for the same reason.
                sum.DisplayFormat = "Mínimo {0}"

                sumatorioXCheckbox.Add(CheckBoxMinimo, sum)
            Else
                Dim sum As SummarySettings = mUgColumna.Band.Summaries(key)

                If Not sumatorioXCheckbox.ContainsKey(CheckBoxMinimo) Then
                    sumatorioXCheckbox.Add(CheckBoxMinimo, sum)
                End If
            End If
        Else
            mUgColumna.Band.Summaries.Remove(sumatorioXCheckbox(CheckBoxMinimo))
            sumatorioXCheckbox.Remove(CheckBoxMinimo)

        End If
    End Sub

#Region "Traduccion"
    ''' <summary>
    ''' Fills every caption from the translation table by numeric id. The window title set here
    ''' stays only until Seleccionar replaces it.
    ''' </summary>
    Protected Sub TraducirControl()
        Me.OK_Button.Text = Traducs.Traducs.Traduc(575)
        Me.CheckBoxContar.Text = Traducs.Traducs.Traduc(6753)
        Me.CheckBoxMaximo.Text = Traducs.Traducs.Traduc(6754)
        Me.CheckBoxMedia.Text = Traducs.Traducs.Traduc(6755)
        Me.CheckBoxMinimo.Text = Traducs.Traducs.Traduc(6756)
        Me.CheckBoxSumar.Text = Traducs.Traducs.Traduc(6757)

        'TEXTOS
        Me.Text = Traducs.Traducs.Traduc(6758)
    End Sub

#End Region

End Class
