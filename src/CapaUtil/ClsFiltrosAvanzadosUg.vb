' Keeps the filter conditions on band 0 of an UltraGrid in step with a ListBox of readable
' descriptions and with the Filter expression of a BindingSource. Every public change, and any
' change of the binding source's data source, ends in ActualizarFiltros. That method rebuilds the
' list, the index-to-condition map, the open dialog's list if there is one, and the BindingSource
' filter, then scrolls the grid to the top. Conditions are deleted by their list position, so
' callers must use indexes from the latest rebuild. Errors from grid calls in the add and delete
' methods are swallowed.
Imports Infragistics.Win.UltraWinGrid
Imports System.Windows.Forms
Imports Traducs.Traducs
Imports System.ComponentModel
Public Class ClsFiltrosAvanzadosUg
    Private mUg As UltraGrid
    Private mFiltrosListBox As ListBox
    Private mFiltrosListBoxDialogFiltros As ListBox
    Private mDtFiltros As DsDisenyoCondiciones.CodDescDataTable
    Private WithEvents mBs As BindingSource
    'Se necesita para cuando se elimina una condicion rescatar la condicion de la grilla 
    Private IndexXFiltro As Dictionary(Of Integer, FilterCondition)
    ''' <summary>
    ''' The caller's grid, list box and binding source are used directly. Through the WithEvents
    ''' field, a new data source on bs triggers a rebuild.
    ''' </summary>
    Public Sub New(ByVal ug As UltraGrid, ByVal LisboxFiltros As ListBox, ByVal bs As BindingSource)
        Me.mUg = ug
        Me.mFiltrosListBox = LisboxFiltros
        Me.mDtFiltros = New DsDisenyoCondiciones.CodDescDataTable
        Me.mBs = bs

        ' Operator table keyed by the numeric enum value, each row with a description from Traduc.
        ' ActualizarFiltros looks up each condition's operator here without a check, so conditions
        ' must use one of these 14 operators.
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.Equals, Traduc(6550))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.NotEquals, Traduc(6551))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.GreaterThan, Traduc(6552))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.GreaterThanOrEqualTo, Traduc(6553))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.LessThan, Traduc(6554))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.LessThanOrEqualTo, Traduc(6555))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.Contains, Traduc(6556))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.StartsWith, Traduc(6557))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.EndsWith, Traduc(6558))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.Like, Traduc(6559))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.DoesNotContain, Traduc(6560))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.DoesNotStartWith, Traduc(6561))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.DoesNotEndWith, Traduc(6562))
        mDtFiltros.AddCodDescRow(FilterComparisionOperator.NotLike, Traduc(6563))
        IndexXFiltro = New Dictionary(Of Integer, FilterCondition)
    End Sub
#Region "Propiedades publicas"

    Public ReadOnly Property DtFiltros() As DsDisenyoCondiciones.CodDescDataTable
        Get
            Return mDtFiltros
        End Get
    End Property


    Public ReadOnly Property ColumnasFiltro() As ColumnsCollection
        Get
            Return mUg.DisplayLayout.Bands(0).Columns
        End Get
    End Property
#End Region
    Private Sub ActualizarFiltros()


        mFiltrosListBox.SuspendLayout()

        mFiltrosListBox.Items.Clear()
        ' The map and the list are rebuilt together, so each item index keys the condition it
        ' describes.
        IndexXFiltro.Clear()
        For Each col As UltraGridColumn In mUg.DisplayLayout.Bands(0).Columns

            For Each fco As FilterCondition In mUg.DisplayLayout.Bands(0).ColumnFilters(col).FilterConditions


                Dim drDicCodDesc As DsDisenyoCondiciones.CodDescRow = Me.mDtFiltros.FindByCodigo(CInt(fco.ComparisionOperator))

                ' Item text reads like [Caption] [description] 'value'. Add returns the new item's
                ' index, which becomes the map key.
                Dim index As Integer = mFiltrosListBox.Items.Add("[" & fco.Column.Header.Caption & "] [" & drDicCodDesc.Descripcion & "] '" & CStr(fco.CompareValue) & "'")

                'Se guarda el index del items con la condicion 
                IndexXFiltro.Add(index, fco)


            Next

        Next

        mFiltrosListBox.ResumeLayout()

        If Not mFiltrosListBoxDialogFiltros Is Nothing Then


            mFiltrosListBoxDialogFiltros.SuspendLayout()

            ' When the list is empty the array has length 0, and the dialog's list ends up empty
            ' too.
            Dim strFiltros(mFiltrosListBox.Items.Count - 1) As String
            mFiltrosListBox.Items.CopyTo(strFiltros, 0)
            If Not mFiltrosListBoxDialogFiltros Is Nothing Then

                mFiltrosListBoxDialogFiltros.Items.Clear()
                mFiltrosListBoxDialogFiltros.Items.AddRange(strFiltros)
            End If

            mFiltrosListBoxDialogFiltros.ResumeLayout()

        End If

        ActualizaFiltroBindingSource()

        mUg.DisplayLayout.RowScrollRegions(0).Scroll(RowScrollAction.Top)
        'Ponemos la primera fila activa, sino no se ve el filtro 
        mUg.ActiveRow = mUg.Rows.GetRowAtVisibleIndex(0)
    End Sub


#Region "Metodos Publicos"
    Public Sub BorrarFiltros()

        mUg.DisplayLayout.Bands(0).ColumnFilters.ClearAllFilters()
        ActualizarFiltros()

    End Sub

    Public Sub BorrarFiltroPorIndice(ByVal indexItemListbox As Integer)

        ' Dictionary.Item throws KeyNotFoundException for an index that the latest rebuild did not
        ' produce.
        Dim fco As FilterCondition = IndexXFiltro.Item(indexItemListbox)
        mUg.DisplayLayout.Bands(0).ColumnFilters(fco.Column).FilterConditions.Remove(fco)
        ActualizarFiltros()
    End Sub


    Public Sub MostrarDialogoFiltros(ByVal tecladoVisible As Boolean, ByVal IndexColumnaSeleccioanda As Integer)


        Using df As New DialogFiltros

            ' The dialog is linked to this instance before it opens, and its list is filled from
            ' the main list so both start out equal.
            df.Enlazar(Me, tecladoVisible, IndexColumnaSeleccioanda)

            ' While this reference is set, every rebuild also refreshes the dialog's list.
            Me.mFiltrosListBoxDialogFiltros = df.FiltrosListBox

            Dim strFiltros(mFiltrosListBox.Items.Count - 1) As String

            mFiltrosListBox.Items.CopyTo(strFiltros, 0)

            If Not mFiltrosListBoxDialogFiltros Is Nothing Then

                mFiltrosListBoxDialogFiltros.Items.Clear()
                mFiltrosListBoxDialogFiltros.Items.AddRange(strFiltros)

            End If

            df.ShowDialog()

        End Using

        ' Cleared once the dialog is disposed so later rebuilds leave it alone; the list and
        ' BindingSource filter are then rebuilt from the grid.
        Me.mFiltrosListBoxDialogFiltros = Nothing
        ActualizarFiltros()

    End Sub


    Public Sub AnyadirFiltro(ByVal keyColumna As String, ByVal Operador As FilterComparisionOperator, ByVal ValorFiltro As String)

        Try
            ' An unknown column key returns quietly without a rebuild, and any other error is
            ' swallowed.
            If Not mUg.DisplayLayout.Bands(0).Columns.Exists(keyColumna) Then Exit Sub
            Dim fc As New FilterCondition(mUg.DisplayLayout.Bands(0).Columns.Item(keyColumna), Operador, ValorFiltro)
            Me.AnyadirFiltro(fc)


        Catch ex As Exception

        End Try


    End Sub

    Public Sub AnyadirFiltro(ByVal fc As FilterCondition)
        Try

            ' A condition with the same operator and the same value as text as one already on the
            ' column is rejected with a warning. The early exit also skips the rebuild.
            For Each fc2 As FilterCondition In mUg.DisplayLayout.Bands(0).ColumnFilters(fc.Column).FilterConditions
                If (fc.ComparisionOperator = fc2.ComparisionOperator And CStr(fc.CompareValue) = CStr(fc2.CompareValue)) Then
                    zInterCU.MessageBoxOk(Traduc(6564), MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
                    Exit Sub
                End If
            Next

            mUg.DisplayLayout.Bands(0).ColumnFilters(fc.Column).FilterConditions.Add(fc)
        Catch ex As Exception

        End Try

        ActualizarFiltros()
    End Sub

    Public Sub BorrarFiltro(ByVal fc As FilterCondition)
        Try
            ' Errors are ignored, but the list is still rebuilt.
            mUg.DisplayLayout.Bands(0).ColumnFilters(fc.Column).FilterConditions.Remove(fc)
        Catch ex As Exception

        End Try
        ActualizarFiltros()
    End Sub

    Public Sub ModificarFiltro()

        ' Only rebuilds, for callers that changed a condition already held by the grid.
        ActualizarFiltros()


    End Sub

    Public Sub BorrarFiltrosColumna(ByVal keyColumna As String)

        Try

            If Not mUg.DisplayLayout.Bands(0).Columns.Exists(keyColumna) Then Exit Sub
            mUg.DisplayLayout.Bands(0).ColumnFilters.Item(keyColumna).ClearFilterConditions()

        Catch ex As Exception

        End Try

        ActualizarFiltros()

    End Sub
#End Region

    Private Sub mBs_DataSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mBs.DataSourceChanged
        For Each col As UltraGridColumn In mUg.DisplayLayout.Bands(0).Columns
            ' Each column is auto-resized for the new data, then the filters are rebuilt.
            col.PerformAutoResize(100)
        Next
        ActualizarFiltros()
    End Sub
    Private Sub ActualizaFiltroBindingSource()


        Dim strFilter As String = ""
        Dim strColumnFilter As String

        For Each col As UltraGridColumn In mUg.DisplayLayout.Bands(0).Columns

            ' Non-string columns are converted to text so the Like patterns below can apply to
            ' them.
            If col.DataType Is GetType(String) Then

                strColumnFilter = String.Format("[{0}]", col.Key)

            Else

                strColumnFilter = String.Format("Convert([{0}],'System.String')", col.Key)

            End If

            For Each fc As FilterCondition In mUg.DisplayLayout.Bands(0).ColumnFilters(col).FilterConditions


                ' Operators whose enum value is below Like's are written with the condition's own
                ' ToString text, and the rest are built as Like patterns below. Conditions on all
                ' columns, and within one column, are joined with AND.
                If CInt(fc.ComparisionOperator) < CInt(FilterComparisionOperator.Like) Then


                    ' DataColumn expressions use <> for inequality, so any != in the text is
                    ' replaced.
                    If fc.ComparisionOperator = FilterComparisionOperator.NotEquals Then


                        If strFilter <> "" Then

                            strFilter &= " AND " & fc.ToString.Replace("!=", "<>")


                        Else


                            strFilter &= fc.ToString.Replace("!=", "<>")

                        End If


                    Else


                        If strFilter <> "" Then

                            strFilter &= " AND " & fc.ToString


                        Else

                            strFilter &= fc.ToString
                        End If


                    End If


                Else

                    If strFilter <> "" Then

                        strFilter &= " AND "

                    End If

                    Dim strValue As String = fc.CompareValue.ToString

                    ' Escapes the value as a Like literal: ] is dropped, [ becomes [[], quotes are
                    ' doubled, and * and % are bracketed so they match literally, for Like and
                    ' NotLike as well. For example, a'b% becomes a''b[%], and Contains on column
                    ' Nombre gives [Nombre] Like '%a''b[%]%'.
                    strValue = strValue.Replace("]", "").Replace("[", "[[]").Replace("'", "''").Replace("*", "[*]").Replace("%", "[%]")


                    Select Case fc.ComparisionOperator


                        Case FilterComparisionOperator.Contains

                            strFilter &= String.Format("{0} Like '%{1}%'", strColumnFilter, strValue)

                        Case FilterComparisionOperator.DoesNotContain

                            strFilter &= String.Format("{0} Not Like '%{1}%'", strColumnFilter, strValue)

                        Case FilterComparisionOperator.DoesNotEndWith

                            strFilter &= String.Format("{0} Not Like '%{1}'", strColumnFilter, strValue)


                        Case FilterComparisionOperator.DoesNotStartWith

                            strFilter &= String.Format("{0} Not Like '{1}%'", strColumnFilter, strValue)


                        Case FilterComparisionOperator.EndsWith

                            strFilter &= String.Format("{0} Like '%{1}'", strColumnFilter, strValue)

                        Case FilterComparisionOperator.NotLike

                            strFilter &= String.Format("{0} Not Like '{1}'", strColumnFilter, strValue)

                        Case FilterComparisionOperator.StartsWith

                            strFilter &= String.Format("{0} Like '{1}%'", strColumnFilter, strValue)

                        Case FilterComparisionOperator.Like

                            strFilter &= String.Format("{0} Like '{1}'", strColumnFilter, strValue)


                    End Select


                End If

            Next


        Next

        ' An empty string clears the BindingSource filter, so all rows show.
        mBs.Filter = strFilter


    End Sub
End Class
