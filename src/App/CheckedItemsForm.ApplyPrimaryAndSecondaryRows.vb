Imports CapaUtil

Partial Public Class CheckedItemsForm
	Inherits FormBaseVisualConPie
#Region "Variables Privadas"

#End Region

	''' <summary>
	''' Ticks CheckedList8 from row rowIndex of _configAccess, with item i taking column i. The
	''' profile kind sets how many leading items are written: 12 for kinds 1, 3, 5, 9 and 19; 11 for
	''' kinds 2, 7 and 12; 10 for kind 8; 5 for kind 6. Any other kind writes nothing. Items past
	''' that count, and every item for an unlisted kind, keep the state they had for the row shown
	''' before.
	''' </summary>
	Private Sub ApplyPrimaryRow(rowIndex As Integer)

		' Preconditions for this block and every later one: rowIndex must lie inside the first
		' dimension of the table being read, the table needs at least as many columns as the block
		' reads, and the list needs at least as many items. A short table raises
		' IndexOutOfRangeException. A short list makes SetItemChecked raise
		' ArgumentOutOfRangeException part-way through, after the earlier items have already been
		' set.
		If _profileKind = 1 Then
			' Each SetItemChecked raises the list's ItemCheck event, so a handler on CheckedList8
			' runs once for every item set here.
			CheckedList8.SetItemChecked(0, _configAccess(rowIndex, 0))
			' Item i always takes column i of the same row, so item index and column index move
			' together. Reordering the list's items without reordering the table's columns would
			' tick the wrong boxes.
			CheckedList8.SetItemChecked(1, _configAccess(rowIndex, 1))
			CheckedList8.SetItemChecked(2, _configAccess(rowIndex, 2))
			CheckedList8.SetItemChecked(3, _configAccess(rowIndex, 3))
			CheckedList8.SetItemChecked(4, _configAccess(rowIndex, 4))
			CheckedList8.SetItemChecked(5, _configAccess(rowIndex, 5))
			CheckedList8.SetItemChecked(6, _configAccess(rowIndex, 6))
			CheckedList8.SetItemChecked(7, _configAccess(rowIndex, 7))
			CheckedList8.SetItemChecked(8, _configAccess(rowIndex, 8))
			CheckedList8.SetItemChecked(9, _configAccess(rowIndex, 9))
			CheckedList8.SetItemChecked(10, _configAccess(rowIndex, 10))
			' Item 11 is the last one written for kind 1, so _configAccess needs at least 12
			' columns here. The same last index recurs in the blocks for kinds 3, 9, 19 and 5.
			CheckedList8.SetItemChecked(11, _configAccess(rowIndex, 11))
		End If
		' The kinds are tested by separate If statements rather than ElseIf, so _profileKind is
		' read again before each block. If it does not change, at most one block runs. If code run
		' by an ItemCheck handler changed _profileKind while a block was writing, a later block
		' could also run for the same row.
		If _profileKind = 3 Then
			CheckedList8.SetItemChecked(0, _configAccess(rowIndex, 0))
			CheckedList8.SetItemChecked(1, _configAccess(rowIndex, 1))
			CheckedList8.SetItemChecked(2, _configAccess(rowIndex, 2))
			CheckedList8.SetItemChecked(3, _configAccess(rowIndex, 3))
			CheckedList8.SetItemChecked(4, _configAccess(rowIndex, 4))
			CheckedList8.SetItemChecked(5, _configAccess(rowIndex, 5))
			CheckedList8.SetItemChecked(6, _configAccess(rowIndex, 6))
			CheckedList8.SetItemChecked(7, _configAccess(rowIndex, 7))
			CheckedList8.SetItemChecked(8, _configAccess(rowIndex, 8))
			CheckedList8.SetItemChecked(9, _configAccess(rowIndex, 9))
			CheckedList8.SetItemChecked(10, _configAccess(rowIndex, 10))
			CheckedList8.SetItemChecked(11, _configAccess(rowIndex, 11))
		End If
		' Kind 2 stops at item 10, so it needs 11 columns and leaves item 11 alone. Example: if
		' item 11 was ticked before and kind 2 then applies row 4, items 0 to 10 follow
		' _configAccess(4, 0) through (4, 10) while item 11 stays ticked.
		If _profileKind = 2 Then
			CheckedList8.SetItemChecked(0, _configAccess(rowIndex, 0))
			CheckedList8.SetItemChecked(1, _configAccess(rowIndex, 1))
			CheckedList8.SetItemChecked(2, _configAccess(rowIndex, 2))
			CheckedList8.SetItemChecked(3, _configAccess(rowIndex, 3))
			CheckedList8.SetItemChecked(4, _configAccess(rowIndex, 4))
			CheckedList8.SetItemChecked(5, _configAccess(rowIndex, 5))
			CheckedList8.SetItemChecked(6, _configAccess(rowIndex, 6))
			CheckedList8.SetItemChecked(7, _configAccess(rowIndex, 7))
			CheckedList8.SetItemChecked(8, _configAccess(rowIndex, 8))
			CheckedList8.SetItemChecked(9, _configAccess(rowIndex, 9))
			CheckedList8.SetItemChecked(10, _configAccess(rowIndex, 10))
		End If
		' Kind 12 writes the same 11 items as kind 2 here. In ApplySecondaryRow it writes 23 items
		' of CheckedList9, the most of any kind.
		If _profileKind = 12 Then
			CheckedList8.SetItemChecked(0, _configAccess(rowIndex, 0))
			CheckedList8.SetItemChecked(1, _configAccess(rowIndex, 1))
			CheckedList8.SetItemChecked(2, _configAccess(rowIndex, 2))
			CheckedList8.SetItemChecked(3, _configAccess(rowIndex, 3))
			CheckedList8.SetItemChecked(4, _configAccess(rowIndex, 4))
			CheckedList8.SetItemChecked(5, _configAccess(rowIndex, 5))
			CheckedList8.SetItemChecked(6, _configAccess(rowIndex, 6))
			CheckedList8.SetItemChecked(7, _configAccess(rowIndex, 7))
			CheckedList8.SetItemChecked(8, _configAccess(rowIndex, 8))
			CheckedList8.SetItemChecked(9, _configAccess(rowIndex, 9))
			CheckedList8.SetItemChecked(10, _configAccess(rowIndex, 10))
		End If
		' Kind 9 writes all 12 items here but has no block in ApplySecondaryRow, so for this kind
		' only CheckedList8 follows rowIndex.
		If _profileKind = 9 Then
			CheckedList8.SetItemChecked(0, _configAccess(rowIndex, 0))
			CheckedList8.SetItemChecked(1, _configAccess(rowIndex, 1))
			CheckedList8.SetItemChecked(2, _configAccess(rowIndex, 2))
			CheckedList8.SetItemChecked(3, _configAccess(rowIndex, 3))
			CheckedList8.SetItemChecked(4, _configAccess(rowIndex, 4))
			CheckedList8.SetItemChecked(5, _configAccess(rowIndex, 5))
			CheckedList8.SetItemChecked(6, _configAccess(rowIndex, 6))
			CheckedList8.SetItemChecked(7, _configAccess(rowIndex, 7))
			CheckedList8.SetItemChecked(8, _configAccess(rowIndex, 8))
			CheckedList8.SetItemChecked(9, _configAccess(rowIndex, 9))
			CheckedList8.SetItemChecked(10, _configAccess(rowIndex, 10))
			CheckedList8.SetItemChecked(11, _configAccess(rowIndex, 11))
		End If
		' Kind 19 writes 12 items here and 22 items of CheckedList9 in ApplySecondaryRow. rowIndex
		' must then lie inside both _configAccess and _managementAccess.
		If _profileKind = 19 Then
			CheckedList8.SetItemChecked(0, _configAccess(rowIndex, 0))
			CheckedList8.SetItemChecked(1, _configAccess(rowIndex, 1))
			CheckedList8.SetItemChecked(2, _configAccess(rowIndex, 2))
			CheckedList8.SetItemChecked(3, _configAccess(rowIndex, 3))
			CheckedList8.SetItemChecked(4, _configAccess(rowIndex, 4))
			CheckedList8.SetItemChecked(5, _configAccess(rowIndex, 5))
			CheckedList8.SetItemChecked(6, _configAccess(rowIndex, 6))
			CheckedList8.SetItemChecked(7, _configAccess(rowIndex, 7))
			CheckedList8.SetItemChecked(8, _configAccess(rowIndex, 8))
			CheckedList8.SetItemChecked(9, _configAccess(rowIndex, 9))
			CheckedList8.SetItemChecked(10, _configAccess(rowIndex, 10))
			CheckedList8.SetItemChecked(11, _configAccess(rowIndex, 11))
		End If
		' Kind 5 reads the same 12 columns as kinds 1 and 3. In ApplySecondaryRow it also shares
		' their 7-column read of _invoicingAccess.
		If _profileKind = 5 Then
			CheckedList8.SetItemChecked(0, _configAccess(rowIndex, 0))
			CheckedList8.SetItemChecked(1, _configAccess(rowIndex, 1))
			CheckedList8.SetItemChecked(2, _configAccess(rowIndex, 2))
			CheckedList8.SetItemChecked(3, _configAccess(rowIndex, 3))
			CheckedList8.SetItemChecked(4, _configAccess(rowIndex, 4))
			CheckedList8.SetItemChecked(5, _configAccess(rowIndex, 5))
			CheckedList8.SetItemChecked(6, _configAccess(rowIndex, 6))
			CheckedList8.SetItemChecked(7, _configAccess(rowIndex, 7))
			CheckedList8.SetItemChecked(8, _configAccess(rowIndex, 8))
			CheckedList8.SetItemChecked(9, _configAccess(rowIndex, 9))
			CheckedList8.SetItemChecked(10, _configAccess(rowIndex, 10))
			CheckedList8.SetItemChecked(11, _configAccess(rowIndex, 11))
		End If
		' Kind 7 writes 11 items, like kinds 2 and 12, so item 11 keeps whatever an earlier write
		' left on it.
		If _profileKind = 7 Then
			CheckedList8.SetItemChecked(0, _configAccess(rowIndex, 0))
			CheckedList8.SetItemChecked(1, _configAccess(rowIndex, 1))
			CheckedList8.SetItemChecked(2, _configAccess(rowIndex, 2))
			CheckedList8.SetItemChecked(3, _configAccess(rowIndex, 3))
			CheckedList8.SetItemChecked(4, _configAccess(rowIndex, 4))
			CheckedList8.SetItemChecked(5, _configAccess(rowIndex, 5))
			CheckedList8.SetItemChecked(6, _configAccess(rowIndex, 6))
			CheckedList8.SetItemChecked(7, _configAccess(rowIndex, 7))
			CheckedList8.SetItemChecked(8, _configAccess(rowIndex, 8))
			CheckedList8.SetItemChecked(9, _configAccess(rowIndex, 9))
			CheckedList8.SetItemChecked(10, _configAccess(rowIndex, 10))
		End If
		' Only 10 items are written for this kind, the fewest of any kind except kind 6.
		If _profileKind = 8 Then
			' Example: rowIndex 2 copies _configAccess(2, 0) through (2, 9). Columns 10 and 11 are
			' never read for this kind, so a table with 10 columns is enough.
			CheckedList8.SetItemChecked(0, _configAccess(rowIndex, 0))
			CheckedList8.SetItemChecked(1, _configAccess(rowIndex, 1))
			CheckedList8.SetItemChecked(2, _configAccess(rowIndex, 2))
			CheckedList8.SetItemChecked(3, _configAccess(rowIndex, 3))
			CheckedList8.SetItemChecked(4, _configAccess(rowIndex, 4))
			CheckedList8.SetItemChecked(5, _configAccess(rowIndex, 5))
			CheckedList8.SetItemChecked(6, _configAccess(rowIndex, 6))
			CheckedList8.SetItemChecked(7, _configAccess(rowIndex, 7))
			CheckedList8.SetItemChecked(8, _configAccess(rowIndex, 8))
			CheckedList8.SetItemChecked(9, _configAccess(rowIndex, 9))
		End If
		' Only items 0 to 4 are written for this kind. If CheckedList8 holds more items, the later
		' ones keep their previous ticks.
		If _profileKind = 6 Then
			' With rowIndex 0 this reads _configAccess(0, 0) through (0, 4), so the table needs
			' only 5 columns when this is the kind.
			CheckedList8.SetItemChecked(0, _configAccess(rowIndex, 0))
			CheckedList8.SetItemChecked(1, _configAccess(rowIndex, 1))
			CheckedList8.SetItemChecked(2, _configAccess(rowIndex, 2))
			CheckedList8.SetItemChecked(3, _configAccess(rowIndex, 3))
			CheckedList8.SetItemChecked(4, _configAccess(rowIndex, 4))
		End If
	End Sub
	''' <summary>
	''' Ticks CheckedList9 for row rowIndex. Kinds 1, 3 and 5 read the first 7 columns of
	''' _invoicingAccess. Kinds 7, 8, 12 and 19 read 18, 17, 23 and 22 columns of _managementAccess.
	''' Kinds 2, 6, 9 and all others leave CheckedList9 as it was, so its ticks can still belong to
	''' an earlier row.
	''' </summary>
	Private Sub ApplySecondaryRow(rowIndex As Integer)

		' Kind 6 fills only the first five items of CheckedList8 and does not touch this list at
		' all.
		If _profileKind <> 6 Then
			' Kinds 1, 3 and 5 read the same 7 columns of _invoicingAccess. Items from 7 on are
			' not written by these kinds, so CheckedList9 may hold more items than that table has
			' columns.
			If _profileKind = 1 Then
				CheckedList9.SetItemChecked(0, _invoicingAccess(rowIndex, 0))
				CheckedList9.SetItemChecked(1, _invoicingAccess(rowIndex, 1))
				CheckedList9.SetItemChecked(2, _invoicingAccess(rowIndex, 2))
				CheckedList9.SetItemChecked(3, _invoicingAccess(rowIndex, 3))
				CheckedList9.SetItemChecked(4, _invoicingAccess(rowIndex, 4))
				CheckedList9.SetItemChecked(5, _invoicingAccess(rowIndex, 5))
				' Item 6 is the last item written from _invoicingAccess, so that table needs a row
				' at rowIndex and at least 7 columns. It is read only for kinds 1, 3 and 5.
				CheckedList9.SetItemChecked(6, _invoicingAccess(rowIndex, 6))
			End If

			' Kind 3 repeats the kind 1 read exactly. For the same row, both kinds put the same
			' ticks on items 0 to 6.
			If _profileKind = 3 Then
				CheckedList9.SetItemChecked(0, _invoicingAccess(rowIndex, 0))
				CheckedList9.SetItemChecked(1, _invoicingAccess(rowIndex, 1))
				CheckedList9.SetItemChecked(2, _invoicingAccess(rowIndex, 2))
				CheckedList9.SetItemChecked(3, _invoicingAccess(rowIndex, 3))
				CheckedList9.SetItemChecked(4, _invoicingAccess(rowIndex, 4))
				CheckedList9.SetItemChecked(5, _invoicingAccess(rowIndex, 5))
				CheckedList9.SetItemChecked(6, _invoicingAccess(rowIndex, 6))
			End If

			' Kind 5 is the last kind that reads _invoicingAccess. Every later block reads
			' _managementAccess with the same rowIndex, so rowIndex must be valid in whichever
			' table the current kind uses.
			If _profileKind = 5 Then
				CheckedList9.SetItemChecked(0, _invoicingAccess(rowIndex, 0))
				CheckedList9.SetItemChecked(1, _invoicingAccess(rowIndex, 1))
				CheckedList9.SetItemChecked(2, _invoicingAccess(rowIndex, 2))
				CheckedList9.SetItemChecked(3, _invoicingAccess(rowIndex, 3))
				CheckedList9.SetItemChecked(4, _invoicingAccess(rowIndex, 4))
				CheckedList9.SetItemChecked(5, _invoicingAccess(rowIndex, 5))
				CheckedList9.SetItemChecked(6, _invoicingAccess(rowIndex, 6))
			End If

			' From this kind on, CheckedList9 reads _managementAccess rather than
			' _invoicingAccess. For this kind the list must hold at least 18 items.
			If _profileKind = 7 Then
				' Example: kind 7 with rowIndex 1 copies _managementAccess(1, 0) through (1, 17)
				' onto items 0 to 17. The table then needs at least 2 rows and 18 columns.
				CheckedList9.SetItemChecked(0, _managementAccess(rowIndex, 0))
				CheckedList9.SetItemChecked(1, _managementAccess(rowIndex, 1))
				CheckedList9.SetItemChecked(2, _managementAccess(rowIndex, 2))
				CheckedList9.SetItemChecked(3, _managementAccess(rowIndex, 3))
				CheckedList9.SetItemChecked(4, _managementAccess(rowIndex, 4))
				CheckedList9.SetItemChecked(5, _managementAccess(rowIndex, 5))
				CheckedList9.SetItemChecked(6, _managementAccess(rowIndex, 6))
				CheckedList9.SetItemChecked(7, _managementAccess(rowIndex, 7))
				CheckedList9.SetItemChecked(8, _managementAccess(rowIndex, 8))
				CheckedList9.SetItemChecked(9, _managementAccess(rowIndex, 9))
				CheckedList9.SetItemChecked(10, _managementAccess(rowIndex, 10))
				CheckedList9.SetItemChecked(11, _managementAccess(rowIndex, 11))
				CheckedList9.SetItemChecked(12, _managementAccess(rowIndex, 12))
				CheckedList9.SetItemChecked(13, _managementAccess(rowIndex, 13))
				CheckedList9.SetItemChecked(14, _managementAccess(rowIndex, 14))
				CheckedList9.SetItemChecked(15, _managementAccess(rowIndex, 15))
				CheckedList9.SetItemChecked(16, _managementAccess(rowIndex, 16))
				' Items past 17 keep what an earlier write left on them, for example items 18 to
				' 22 if a kind 12 row filled them before.
				CheckedList9.SetItemChecked(17, _managementAccess(rowIndex, 17))
			End If
			' Kind 8 writes items 0 to 16, one fewer than kind 7, and leaves item 17 and any later
			' items unchanged. A table with only 17 columns is therefore enough for kind 8 but one
			' column short for kind 7.
			If _profileKind = 8 Then
				CheckedList9.SetItemChecked(0, _managementAccess(rowIndex, 0))
				CheckedList9.SetItemChecked(1, _managementAccess(rowIndex, 1))
				CheckedList9.SetItemChecked(2, _managementAccess(rowIndex, 2))
				CheckedList9.SetItemChecked(3, _managementAccess(rowIndex, 3))
				CheckedList9.SetItemChecked(4, _managementAccess(rowIndex, 4))
				CheckedList9.SetItemChecked(5, _managementAccess(rowIndex, 5))
				CheckedList9.SetItemChecked(6, _managementAccess(rowIndex, 6))
				CheckedList9.SetItemChecked(7, _managementAccess(rowIndex, 7))
				CheckedList9.SetItemChecked(8, _managementAccess(rowIndex, 8))
				CheckedList9.SetItemChecked(9, _managementAccess(rowIndex, 9))
				CheckedList9.SetItemChecked(10, _managementAccess(rowIndex, 10))
				CheckedList9.SetItemChecked(11, _managementAccess(rowIndex, 11))
				CheckedList9.SetItemChecked(12, _managementAccess(rowIndex, 12))
				CheckedList9.SetItemChecked(13, _managementAccess(rowIndex, 13))
				CheckedList9.SetItemChecked(14, _managementAccess(rowIndex, 14))
				CheckedList9.SetItemChecked(15, _managementAccess(rowIndex, 15))
				CheckedList9.SetItemChecked(16, _managementAccess(rowIndex, 16))
			End If

			' Example: kind 12 with rowIndex 3 copies _managementAccess(3, 0) through (3, 22) onto
			' items 0 to 22. That table then needs at least 4 rows and 23 columns, and
			' CheckedList9 needs at least 23 items.
			If _profileKind = 12 Then
				' Indices 18 to 22 are reached only by this block and, up to 21, by kind 19. Kind
				' 7 stops at 17 and kind 8 at 16.
				CheckedList9.SetItemChecked(0, _managementAccess(rowIndex, 0))
				CheckedList9.SetItemChecked(1, _managementAccess(rowIndex, 1))
				CheckedList9.SetItemChecked(2, _managementAccess(rowIndex, 2))
				CheckedList9.SetItemChecked(3, _managementAccess(rowIndex, 3))
				CheckedList9.SetItemChecked(4, _managementAccess(rowIndex, 4))
				CheckedList9.SetItemChecked(5, _managementAccess(rowIndex, 5))
				CheckedList9.SetItemChecked(6, _managementAccess(rowIndex, 6))
				CheckedList9.SetItemChecked(7, _managementAccess(rowIndex, 7))
				CheckedList9.SetItemChecked(8, _managementAccess(rowIndex, 8))
				CheckedList9.SetItemChecked(9, _managementAccess(rowIndex, 9))
				CheckedList9.SetItemChecked(10, _managementAccess(rowIndex, 10))
				CheckedList9.SetItemChecked(11, _managementAccess(rowIndex, 11))
				CheckedList9.SetItemChecked(12, _managementAccess(rowIndex, 12))
				CheckedList9.SetItemChecked(13, _managementAccess(rowIndex, 13))
				CheckedList9.SetItemChecked(14, _managementAccess(rowIndex, 14))
				CheckedList9.SetItemChecked(15, _managementAccess(rowIndex, 15))
				CheckedList9.SetItemChecked(16, _managementAccess(rowIndex, 16))
				CheckedList9.SetItemChecked(17, _managementAccess(rowIndex, 17))
				CheckedList9.SetItemChecked(18, _managementAccess(rowIndex, 18))
				CheckedList9.SetItemChecked(19, _managementAccess(rowIndex, 19))
				CheckedList9.SetItemChecked(20, _managementAccess(rowIndex, 20))
				CheckedList9.SetItemChecked(21, _managementAccess(rowIndex, 21))
				' Item 22 is the highest index written anywhere in this method. For this kind,
				' both CheckedList9 and the columns of _managementAccess must reach 23.
				CheckedList9.SetItemChecked(22, _managementAccess(rowIndex, 22))
			End If

			' Kind 19 writes items 0 to 21, one fewer than kind 12, so item 22 keeps its earlier
			' state. _managementAccess needs 22 columns for this kind.
			If _profileKind = 19 Then
				CheckedList9.SetItemChecked(0, _managementAccess(rowIndex, 0))
				CheckedList9.SetItemChecked(1, _managementAccess(rowIndex, 1))
				CheckedList9.SetItemChecked(2, _managementAccess(rowIndex, 2))
				CheckedList9.SetItemChecked(3, _managementAccess(rowIndex, 3))
				CheckedList9.SetItemChecked(4, _managementAccess(rowIndex, 4))
				CheckedList9.SetItemChecked(5, _managementAccess(rowIndex, 5))
				CheckedList9.SetItemChecked(6, _managementAccess(rowIndex, 6))
				CheckedList9.SetItemChecked(7, _managementAccess(rowIndex, 7))
				CheckedList9.SetItemChecked(8, _managementAccess(rowIndex, 8))
				CheckedList9.SetItemChecked(9, _managementAccess(rowIndex, 9))
				CheckedList9.SetItemChecked(10, _managementAccess(rowIndex, 10))
				CheckedList9.SetItemChecked(11, _managementAccess(rowIndex, 11))
				CheckedList9.SetItemChecked(12, _managementAccess(rowIndex, 12))
				CheckedList9.SetItemChecked(13, _managementAccess(rowIndex, 13))
				CheckedList9.SetItemChecked(14, _managementAccess(rowIndex, 14))
				CheckedList9.SetItemChecked(15, _managementAccess(rowIndex, 15))
				CheckedList9.SetItemChecked(16, _managementAccess(rowIndex, 16))
				CheckedList9.SetItemChecked(17, _managementAccess(rowIndex, 17))
				CheckedList9.SetItemChecked(18, _managementAccess(rowIndex, 18))
				CheckedList9.SetItemChecked(19, _managementAccess(rowIndex, 19))
				CheckedList9.SetItemChecked(20, _managementAccess(rowIndex, 20))
				' No block in this method clears items it does not write. After a kind 19 row is
				' applied, any ticks on CheckedList9 past index 21 still come from whatever wrote
				' them earlier.
				CheckedList9.SetItemChecked(21, _managementAccess(rowIndex, 21))
			End If
		End If
	End Sub
End Class
