Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Copies the ticks of CheckedList5 into row x of _firstListStates for the current
    ''' _profileKind. Each kind copies a fixed number of leading items, with item i going to column
    ''' i. Columns beyond that count keep whatever row x held before. x must lie within the first
    ''' dimension of the table. If x or a column is out of bounds, an IndexOutOfRangeException stops
    ''' the copy partway, and the columns already written stay changed. CheckedList5 must also
    ''' contain every index the kind reads, or GetItemChecked throws ArgumentOutOfRangeException at
    ''' the first missing item.
    ''' </summary>
    Private Sub SaveFirstListChecks(ByVal x As Integer)
        ' Kind 1 copies 29 items (0 to 28), the same count as kinds 3 and 5.
        If _profileKind = 1 Then
            ' Each assignment stores the Boolean from GetItemChecked. That value is True when an
            ' item's state is Checked or Indeterminate, and False only when it is Unchecked. Every
            ' copied column is therefore overwritten rather than merged: a column that held True
            ' from an earlier save becomes False when its item is now unticked. The If tests below
            ' are separate rather than ElseIf, so all of them are evaluated. Nothing in the method
            ' changes _profileKind, so at most one block runs per call.
            _firstListStates(x, 0) = CheckedList5.GetItemChecked(0)
            _firstListStates(x, 1) = CheckedList5.GetItemChecked(1)
            _firstListStates(x, 2) = CheckedList5.GetItemChecked(2)
            _firstListStates(x, 3) = CheckedList5.GetItemChecked(3)
            _firstListStates(x, 4) = CheckedList5.GetItemChecked(4)
            _firstListStates(x, 5) = CheckedList5.GetItemChecked(5)
            _firstListStates(x, 6) = CheckedList5.GetItemChecked(6)
            _firstListStates(x, 7) = CheckedList5.GetItemChecked(7)
            _firstListStates(x, 8) = CheckedList5.GetItemChecked(8)
            _firstListStates(x, 9) = CheckedList5.GetItemChecked(9)
            _firstListStates(x, 10) = CheckedList5.GetItemChecked(10)
            _firstListStates(x, 11) = CheckedList5.GetItemChecked(11)
            _firstListStates(x, 12) = CheckedList5.GetItemChecked(12)
            _firstListStates(x, 13) = CheckedList5.GetItemChecked(13)
            _firstListStates(x, 14) = CheckedList5.GetItemChecked(14)
            _firstListStates(x, 15) = CheckedList5.GetItemChecked(15)
            _firstListStates(x, 16) = CheckedList5.GetItemChecked(16)
            _firstListStates(x, 17) = CheckedList5.GetItemChecked(17)
            _firstListStates(x, 18) = CheckedList5.GetItemChecked(18)
            _firstListStates(x, 19) = CheckedList5.GetItemChecked(19)
            _firstListStates(x, 20) = CheckedList5.GetItemChecked(20)
            _firstListStates(x, 21) = CheckedList5.GetItemChecked(21)
            _firstListStates(x, 22) = CheckedList5.GetItemChecked(22)
            _firstListStates(x, 23) = CheckedList5.GetItemChecked(23)
            _firstListStates(x, 24) = CheckedList5.GetItemChecked(24)
            _firstListStates(x, 25) = CheckedList5.GetItemChecked(25)
            _firstListStates(x, 26) = CheckedList5.GetItemChecked(26)
            _firstListStates(x, 27) = CheckedList5.GetItemChecked(27)
            ' Column 28 is the last write for kind 1. Suppose CheckedList5 holds only 28 items (0
            ' to 27). GetItemChecked(28) then throws here, after columns 0 to 27 of row x are
            ' already updated. After this block the remaining tests still run but cannot match. A
            ' kind that no block tests, such as 4, skips every block and leaves row x as it was
            ' without raising an error.
            _firstListStates(x, 28) = CheckedList5.GetItemChecked(28)
        End If
        ' Kind 3 copies 29 items (0 to 28), the same count as kinds 1 and 5.
        If _profileKind = 3 Then
            ' This block uses the same indices and count as kind 1. For identical ticks, a row
            ' saved under kind 3 cannot be told apart in _firstListStates from one saved under
            ' kind 1, because the kind itself is not stored in the row.
            _firstListStates(x, 0) = CheckedList5.GetItemChecked(0)
            _firstListStates(x, 1) = CheckedList5.GetItemChecked(1)
            _firstListStates(x, 2) = CheckedList5.GetItemChecked(2)
            _firstListStates(x, 3) = CheckedList5.GetItemChecked(3)
            _firstListStates(x, 4) = CheckedList5.GetItemChecked(4)
            _firstListStates(x, 5) = CheckedList5.GetItemChecked(5)
            _firstListStates(x, 6) = CheckedList5.GetItemChecked(6)
            _firstListStates(x, 7) = CheckedList5.GetItemChecked(7)
            _firstListStates(x, 8) = CheckedList5.GetItemChecked(8)
            _firstListStates(x, 9) = CheckedList5.GetItemChecked(9)
            _firstListStates(x, 10) = CheckedList5.GetItemChecked(10)
            _firstListStates(x, 11) = CheckedList5.GetItemChecked(11)
            _firstListStates(x, 12) = CheckedList5.GetItemChecked(12)
            _firstListStates(x, 13) = CheckedList5.GetItemChecked(13)
            _firstListStates(x, 14) = CheckedList5.GetItemChecked(14)
            _firstListStates(x, 15) = CheckedList5.GetItemChecked(15)
            _firstListStates(x, 16) = CheckedList5.GetItemChecked(16)
            _firstListStates(x, 17) = CheckedList5.GetItemChecked(17)
            _firstListStates(x, 18) = CheckedList5.GetItemChecked(18)
            _firstListStates(x, 19) = CheckedList5.GetItemChecked(19)
            _firstListStates(x, 20) = CheckedList5.GetItemChecked(20)
            _firstListStates(x, 21) = CheckedList5.GetItemChecked(21)
            _firstListStates(x, 22) = CheckedList5.GetItemChecked(22)
            _firstListStates(x, 23) = CheckedList5.GetItemChecked(23)
            _firstListStates(x, 24) = CheckedList5.GetItemChecked(24)
            _firstListStates(x, 25) = CheckedList5.GetItemChecked(25)
            _firstListStates(x, 26) = CheckedList5.GetItemChecked(26)
            _firstListStates(x, 27) = CheckedList5.GetItemChecked(27)
            _firstListStates(x, 28) = CheckedList5.GetItemChecked(28)
        End If

        ' Kind 2 copies 20 items (0 to 19). Columns 20 and up of row x are left unchanged.
        If _profileKind = 2 Then
            ' Worked case: x = 0, CheckedList5 holds 20 items, and items 0 and 5 are ticked. Row 0
            ' gets True in columns 0 and 5 and False in columns 1 to 4 and 6 to 19. If row 0 had
            ' True in column 25 from an earlier kind 1 save, that True survives, because this
            ' block never reaches column 25.
            _firstListStates(x, 0) = CheckedList5.GetItemChecked(0)
            _firstListStates(x, 1) = CheckedList5.GetItemChecked(1)
            _firstListStates(x, 2) = CheckedList5.GetItemChecked(2)
            _firstListStates(x, 3) = CheckedList5.GetItemChecked(3)
            _firstListStates(x, 4) = CheckedList5.GetItemChecked(4)
            _firstListStates(x, 5) = CheckedList5.GetItemChecked(5)
            _firstListStates(x, 6) = CheckedList5.GetItemChecked(6)
            _firstListStates(x, 7) = CheckedList5.GetItemChecked(7)
            _firstListStates(x, 8) = CheckedList5.GetItemChecked(8)
            _firstListStates(x, 9) = CheckedList5.GetItemChecked(9)
            _firstListStates(x, 10) = CheckedList5.GetItemChecked(10)
            _firstListStates(x, 11) = CheckedList5.GetItemChecked(11)
            _firstListStates(x, 12) = CheckedList5.GetItemChecked(12)
            _firstListStates(x, 13) = CheckedList5.GetItemChecked(13)
            _firstListStates(x, 14) = CheckedList5.GetItemChecked(14)
            _firstListStates(x, 15) = CheckedList5.GetItemChecked(15)
            _firstListStates(x, 16) = CheckedList5.GetItemChecked(16)
            _firstListStates(x, 17) = CheckedList5.GetItemChecked(17)
            _firstListStates(x, 18) = CheckedList5.GetItemChecked(18)
            ' Column 19 is the last item kind 2 reads, so 20 items in CheckedList5 are enough for
            ' this kind.
            _firstListStates(x, 19) = CheckedList5.GetItemChecked(19)
        End If

        ' Kind 12 copies 21 items (0 to 20), the same count as kind 7.
        If _profileKind = 12 Then
            ' Kind 12 reads one item more than kind 2. With a CheckedList5 of exactly 20 items,
            ' which is enough for kind 2, this block writes columns 0 to 19 and then throws at
            ' item 20.
            _firstListStates(x, 0) = CheckedList5.GetItemChecked(0)
            _firstListStates(x, 1) = CheckedList5.GetItemChecked(1)
            _firstListStates(x, 2) = CheckedList5.GetItemChecked(2)
            _firstListStates(x, 3) = CheckedList5.GetItemChecked(3)
            _firstListStates(x, 4) = CheckedList5.GetItemChecked(4)
            _firstListStates(x, 5) = CheckedList5.GetItemChecked(5)
            _firstListStates(x, 6) = CheckedList5.GetItemChecked(6)
            _firstListStates(x, 7) = CheckedList5.GetItemChecked(7)
            _firstListStates(x, 8) = CheckedList5.GetItemChecked(8)
            _firstListStates(x, 9) = CheckedList5.GetItemChecked(9)
            _firstListStates(x, 10) = CheckedList5.GetItemChecked(10)
            _firstListStates(x, 11) = CheckedList5.GetItemChecked(11)
            _firstListStates(x, 12) = CheckedList5.GetItemChecked(12)
            _firstListStates(x, 13) = CheckedList5.GetItemChecked(13)
            _firstListStates(x, 14) = CheckedList5.GetItemChecked(14)
            _firstListStates(x, 15) = CheckedList5.GetItemChecked(15)
            _firstListStates(x, 16) = CheckedList5.GetItemChecked(16)
            _firstListStates(x, 17) = CheckedList5.GetItemChecked(17)
            _firstListStates(x, 18) = CheckedList5.GetItemChecked(18)
            _firstListStates(x, 19) = CheckedList5.GetItemChecked(19)
            ' Column 20 is the last write for kind 12. Columns 21 and up of row x keep their
            ' earlier values, for example column 28 from a prior save under kind 1, 3 or 5.
            _firstListStates(x, 20) = CheckedList5.GetItemChecked(20)
        End If
        ' Kind 9 copies 31 items (0 to 30), one fewer than kind 19. Column 31 of row x is left
        ' unchanged.
        If _profileKind = 9 Then
            ' Worked case: row x was earlier saved under kind 19 with column 31 True. A kind 9
            ' save with every item unticked sets columns 0 to 30 to False, but column 31 still
            ' reads True afterwards.
            _firstListStates(x, 0) = CheckedList5.GetItemChecked(0)
            _firstListStates(x, 1) = CheckedList5.GetItemChecked(1)
            _firstListStates(x, 2) = CheckedList5.GetItemChecked(2)
            _firstListStates(x, 3) = CheckedList5.GetItemChecked(3)
            _firstListStates(x, 4) = CheckedList5.GetItemChecked(4)
            _firstListStates(x, 5) = CheckedList5.GetItemChecked(5)
            _firstListStates(x, 6) = CheckedList5.GetItemChecked(6)
            _firstListStates(x, 7) = CheckedList5.GetItemChecked(7)
            _firstListStates(x, 8) = CheckedList5.GetItemChecked(8)
            _firstListStates(x, 9) = CheckedList5.GetItemChecked(9)
            _firstListStates(x, 10) = CheckedList5.GetItemChecked(10)
            _firstListStates(x, 11) = CheckedList5.GetItemChecked(11)
            _firstListStates(x, 12) = CheckedList5.GetItemChecked(12)
            _firstListStates(x, 13) = CheckedList5.GetItemChecked(13)
            _firstListStates(x, 14) = CheckedList5.GetItemChecked(14)
            _firstListStates(x, 15) = CheckedList5.GetItemChecked(15)
            _firstListStates(x, 16) = CheckedList5.GetItemChecked(16)
            _firstListStates(x, 17) = CheckedList5.GetItemChecked(17)
            _firstListStates(x, 18) = CheckedList5.GetItemChecked(18)
            _firstListStates(x, 19) = CheckedList5.GetItemChecked(19)
            _firstListStates(x, 20) = CheckedList5.GetItemChecked(20)
            _firstListStates(x, 21) = CheckedList5.GetItemChecked(21)
            _firstListStates(x, 22) = CheckedList5.GetItemChecked(22)
            _firstListStates(x, 23) = CheckedList5.GetItemChecked(23)
            _firstListStates(x, 24) = CheckedList5.GetItemChecked(24)
            _firstListStates(x, 25) = CheckedList5.GetItemChecked(25)
            _firstListStates(x, 26) = CheckedList5.GetItemChecked(26)
            _firstListStates(x, 27) = CheckedList5.GetItemChecked(27)
            _firstListStates(x, 28) = CheckedList5.GetItemChecked(28)
            _firstListStates(x, 29) = CheckedList5.GetItemChecked(29)
            ' This write at column 30 needs CheckedList5 to hold at least 31 items for this kind,
            ' and _firstListStates to have at least 31 columns.
            _firstListStates(x, 30) = CheckedList5.GetItemChecked(30)
        End If

        ' Kind 19 copies 32 items (0 to 31), the most of any kind in this method. It therefore
        ' sets the minimum width for both CheckedList5 and _firstListStates.
        If _profileKind = 19 Then
            ' Of the kinds tested here, only kind 19 fills every column from 0 to 31. A kind 19
            ' save therefore replaces the whole span of row x that narrower kinds, such as 6 or 2,
            ' may have left partly holding older values.
            _firstListStates(x, 0) = CheckedList5.GetItemChecked(0)
            _firstListStates(x, 1) = CheckedList5.GetItemChecked(1)
            _firstListStates(x, 2) = CheckedList5.GetItemChecked(2)
            _firstListStates(x, 3) = CheckedList5.GetItemChecked(3)
            _firstListStates(x, 4) = CheckedList5.GetItemChecked(4)
            _firstListStates(x, 5) = CheckedList5.GetItemChecked(5)
            _firstListStates(x, 6) = CheckedList5.GetItemChecked(6)
            _firstListStates(x, 7) = CheckedList5.GetItemChecked(7)
            _firstListStates(x, 8) = CheckedList5.GetItemChecked(8)
            _firstListStates(x, 9) = CheckedList5.GetItemChecked(9)
            _firstListStates(x, 10) = CheckedList5.GetItemChecked(10)
            _firstListStates(x, 11) = CheckedList5.GetItemChecked(11)
            _firstListStates(x, 12) = CheckedList5.GetItemChecked(12)
            _firstListStates(x, 13) = CheckedList5.GetItemChecked(13)
            _firstListStates(x, 14) = CheckedList5.GetItemChecked(14)
            _firstListStates(x, 15) = CheckedList5.GetItemChecked(15)
            _firstListStates(x, 16) = CheckedList5.GetItemChecked(16)
            _firstListStates(x, 17) = CheckedList5.GetItemChecked(17)
            _firstListStates(x, 18) = CheckedList5.GetItemChecked(18)
            _firstListStates(x, 19) = CheckedList5.GetItemChecked(19)
            _firstListStates(x, 20) = CheckedList5.GetItemChecked(20)
            _firstListStates(x, 21) = CheckedList5.GetItemChecked(21)
            _firstListStates(x, 22) = CheckedList5.GetItemChecked(22)
            _firstListStates(x, 23) = CheckedList5.GetItemChecked(23)
            _firstListStates(x, 24) = CheckedList5.GetItemChecked(24)
            _firstListStates(x, 25) = CheckedList5.GetItemChecked(25)
            _firstListStates(x, 26) = CheckedList5.GetItemChecked(26)
            _firstListStates(x, 27) = CheckedList5.GetItemChecked(27)
            _firstListStates(x, 28) = CheckedList5.GetItemChecked(28)
            _firstListStates(x, 29) = CheckedList5.GetItemChecked(29)
            _firstListStates(x, 30) = CheckedList5.GetItemChecked(30)
            ' Only this block writes column 31 in this method. A row never saved under kind 19
            ' keeps whatever column 31 held before any save.
            _firstListStates(x, 31) = CheckedList5.GetItemChecked(31)
        End If

        ' Kind 5 copies 29 items (0 to 28), the same count as kinds 1 and 3.
        If _profileKind = 5 Then
            ' Kind 5 repeats kind 1's block line for line. Each kind has its own copy of these
            ' assignments, so kinds 1, 3 and 5 stay identical only as long as all three copies are
            ' edited together.
            _firstListStates(x, 0) = CheckedList5.GetItemChecked(0)
            _firstListStates(x, 1) = CheckedList5.GetItemChecked(1)
            _firstListStates(x, 2) = CheckedList5.GetItemChecked(2)
            _firstListStates(x, 3) = CheckedList5.GetItemChecked(3)
            _firstListStates(x, 4) = CheckedList5.GetItemChecked(4)
            _firstListStates(x, 5) = CheckedList5.GetItemChecked(5)
            _firstListStates(x, 6) = CheckedList5.GetItemChecked(6)
            _firstListStates(x, 7) = CheckedList5.GetItemChecked(7)
            _firstListStates(x, 8) = CheckedList5.GetItemChecked(8)
            _firstListStates(x, 9) = CheckedList5.GetItemChecked(9)
            _firstListStates(x, 10) = CheckedList5.GetItemChecked(10)
            _firstListStates(x, 11) = CheckedList5.GetItemChecked(11)
            _firstListStates(x, 12) = CheckedList5.GetItemChecked(12)
            _firstListStates(x, 13) = CheckedList5.GetItemChecked(13)
            _firstListStates(x, 14) = CheckedList5.GetItemChecked(14)
            _firstListStates(x, 15) = CheckedList5.GetItemChecked(15)
            _firstListStates(x, 16) = CheckedList5.GetItemChecked(16)
            _firstListStates(x, 17) = CheckedList5.GetItemChecked(17)
            _firstListStates(x, 18) = CheckedList5.GetItemChecked(18)
            _firstListStates(x, 19) = CheckedList5.GetItemChecked(19)
            _firstListStates(x, 20) = CheckedList5.GetItemChecked(20)
            _firstListStates(x, 21) = CheckedList5.GetItemChecked(21)
            _firstListStates(x, 22) = CheckedList5.GetItemChecked(22)
            _firstListStates(x, 23) = CheckedList5.GetItemChecked(23)
            _firstListStates(x, 24) = CheckedList5.GetItemChecked(24)
            _firstListStates(x, 25) = CheckedList5.GetItemChecked(25)
            _firstListStates(x, 26) = CheckedList5.GetItemChecked(26)
            _firstListStates(x, 27) = CheckedList5.GetItemChecked(27)
            _firstListStates(x, 28) = CheckedList5.GetItemChecked(28)
        End If

        ' Kind 7 copies 21 items (0 to 20), the same count as kind 12.
        If _profileKind = 7 Then
            ' Kind 7 writes the same 21 columns as kind 12. Switching a row between these two
            ' kinds rewrites the same columns and leaves columns 21 and up alone.
            _firstListStates(x, 0) = CheckedList5.GetItemChecked(0)
            _firstListStates(x, 1) = CheckedList5.GetItemChecked(1)
            _firstListStates(x, 2) = CheckedList5.GetItemChecked(2)
            _firstListStates(x, 3) = CheckedList5.GetItemChecked(3)
            _firstListStates(x, 4) = CheckedList5.GetItemChecked(4)
            _firstListStates(x, 5) = CheckedList5.GetItemChecked(5)
            _firstListStates(x, 6) = CheckedList5.GetItemChecked(6)
            _firstListStates(x, 7) = CheckedList5.GetItemChecked(7)
            _firstListStates(x, 8) = CheckedList5.GetItemChecked(8)
            _firstListStates(x, 9) = CheckedList5.GetItemChecked(9)
            _firstListStates(x, 10) = CheckedList5.GetItemChecked(10)
            _firstListStates(x, 11) = CheckedList5.GetItemChecked(11)
            _firstListStates(x, 12) = CheckedList5.GetItemChecked(12)
            _firstListStates(x, 13) = CheckedList5.GetItemChecked(13)
            _firstListStates(x, 14) = CheckedList5.GetItemChecked(14)
            _firstListStates(x, 15) = CheckedList5.GetItemChecked(15)
            _firstListStates(x, 16) = CheckedList5.GetItemChecked(16)
            _firstListStates(x, 17) = CheckedList5.GetItemChecked(17)
            _firstListStates(x, 18) = CheckedList5.GetItemChecked(18)
            _firstListStates(x, 19) = CheckedList5.GetItemChecked(19)
            _firstListStates(x, 20) = CheckedList5.GetItemChecked(20)
        End If

        ' Kind 8 copies 24 items (0 to 23). Columns 24 and up of row x are left unchanged.
        If _profileKind = 8 Then
            ' Worked case: CheckedList5 holds 24 items, items 10 and 23 are ticked, and x = 1. Row
            ' 1 gets True at columns 10 and 23 and False at the other columns from 0 to 22.
            ' Columns 24 to 31 keep whatever a wider kind, such as 9 or 19, stored there.
            _firstListStates(x, 0) = CheckedList5.GetItemChecked(0)
            _firstListStates(x, 1) = CheckedList5.GetItemChecked(1)
            _firstListStates(x, 2) = CheckedList5.GetItemChecked(2)
            _firstListStates(x, 3) = CheckedList5.GetItemChecked(3)
            _firstListStates(x, 4) = CheckedList5.GetItemChecked(4)
            _firstListStates(x, 5) = CheckedList5.GetItemChecked(5)
            _firstListStates(x, 6) = CheckedList5.GetItemChecked(6)
            _firstListStates(x, 7) = CheckedList5.GetItemChecked(7)
            _firstListStates(x, 8) = CheckedList5.GetItemChecked(8)
            _firstListStates(x, 9) = CheckedList5.GetItemChecked(9)
            _firstListStates(x, 10) = CheckedList5.GetItemChecked(10)
            _firstListStates(x, 11) = CheckedList5.GetItemChecked(11)
            _firstListStates(x, 12) = CheckedList5.GetItemChecked(12)
            _firstListStates(x, 13) = CheckedList5.GetItemChecked(13)
            _firstListStates(x, 14) = CheckedList5.GetItemChecked(14)
            _firstListStates(x, 15) = CheckedList5.GetItemChecked(15)
            _firstListStates(x, 16) = CheckedList5.GetItemChecked(16)
            _firstListStates(x, 17) = CheckedList5.GetItemChecked(17)
            _firstListStates(x, 18) = CheckedList5.GetItemChecked(18)
            _firstListStates(x, 19) = CheckedList5.GetItemChecked(19)
            _firstListStates(x, 20) = CheckedList5.GetItemChecked(20)
            _firstListStates(x, 21) = CheckedList5.GetItemChecked(21)
            _firstListStates(x, 22) = CheckedList5.GetItemChecked(22)
            _firstListStates(x, 23) = CheckedList5.GetItemChecked(23)
        End If

        ' Kind 6 copies only 8 items (0 to 7), the fewest in this method. Columns 8 and up of row
        ' x keep whatever an earlier save left there.
        If _profileKind = 6 Then
            ' Worked case: row x was last saved under kind 19 with all 32 items ticked. A kind 6
            ' save with no item ticked sets columns 0 to 7 to False, while columns 8 to 31 still
            ' read True. CheckedList5 needs only 8 items for this kind.
            _firstListStates(x, 0) = CheckedList5.GetItemChecked(0)
            _firstListStates(x, 1) = CheckedList5.GetItemChecked(1)
            _firstListStates(x, 2) = CheckedList5.GetItemChecked(2)
            _firstListStates(x, 3) = CheckedList5.GetItemChecked(3)
            _firstListStates(x, 4) = CheckedList5.GetItemChecked(4)
            _firstListStates(x, 5) = CheckedList5.GetItemChecked(5)
            _firstListStates(x, 6) = CheckedList5.GetItemChecked(6)
            _firstListStates(x, 7) = CheckedList5.GetItemChecked(7)
        End If
    End Sub

    ''' <summary>
    ''' Copies the ticks of CheckedList8 into row x of _configAccess, with item i going to column i.
    ''' Kinds 1, 3, 5, 9 and 19 copy 12 items (0 to 11). Kinds 2, 7 and 12 copy 11, kind 8 copies
    ''' 10, and kind 6 copies 5. Columns past the copied count keep their earlier values. The same
    ''' bounds rules apply as for the first list: x must be a valid row, and CheckedList8 must hold
    ''' at least as many items as the kind reads.
    ''' </summary>
    Private Sub SaveSecondListChecks(ByVal x As Integer)
        ' Kind 1 copies 12 items (0 to 11), the full width used in _configAccess.
        If _profileKind = 1 Then
            ' This method follows the same pattern as the first list, but for CheckedList8 and
            ' _configAccess. Kind 1 reads items 0 to 11, so CheckedList8 needs at least 12 items.
            ' Worked case: x = 3, with items 2 and 11 ticked, writes True to columns 2 and 11 of
            ' row 3 and False to the other ten columns. If called from an ItemCheck handler, the
            ' item being changed still reports its old state, because that event fires before the
            ' new state is applied.
            _configAccess(x, 0) = CheckedList8.GetItemChecked(0)
            _configAccess(x, 1) = CheckedList8.GetItemChecked(1)
            _configAccess(x, 2) = CheckedList8.GetItemChecked(2)
            _configAccess(x, 3) = CheckedList8.GetItemChecked(3)
            _configAccess(x, 4) = CheckedList8.GetItemChecked(4)
            _configAccess(x, 5) = CheckedList8.GetItemChecked(5)
            _configAccess(x, 6) = CheckedList8.GetItemChecked(6)
            _configAccess(x, 7) = CheckedList8.GetItemChecked(7)
            _configAccess(x, 8) = CheckedList8.GetItemChecked(8)
            _configAccess(x, 9) = CheckedList8.GetItemChecked(9)
            _configAccess(x, 10) = CheckedList8.GetItemChecked(10)
            _configAccess(x, 11) = CheckedList8.GetItemChecked(11)
        End If
        ' Kind 3 copies the same 12 items as kind 1, column for column, so the two kinds give
        ' identical rows for identical ticks.
        If _profileKind = 3 Then
            _configAccess(x, 0) = CheckedList8.GetItemChecked(0)
            _configAccess(x, 1) = CheckedList8.GetItemChecked(1)
            _configAccess(x, 2) = CheckedList8.GetItemChecked(2)
            _configAccess(x, 3) = CheckedList8.GetItemChecked(3)
            _configAccess(x, 4) = CheckedList8.GetItemChecked(4)
            _configAccess(x, 5) = CheckedList8.GetItemChecked(5)
            _configAccess(x, 6) = CheckedList8.GetItemChecked(6)
            _configAccess(x, 7) = CheckedList8.GetItemChecked(7)
            _configAccess(x, 8) = CheckedList8.GetItemChecked(8)
            _configAccess(x, 9) = CheckedList8.GetItemChecked(9)
            _configAccess(x, 10) = CheckedList8.GetItemChecked(10)
            _configAccess(x, 11) = CheckedList8.GetItemChecked(11)
        End If

        ' Kind 2 copies 11 items (0 to 10). Column 11 of row x is left unchanged.
        If _profileKind = 2 Then
            ' Kind 2 stops at item 10, so a CheckedList8 with 11 items is enough here. Kinds 1, 3,
            ' 5, 9 and 19 would throw on that same list at item 11, after writing columns 0 to 10.
            _configAccess(x, 0) = CheckedList8.GetItemChecked(0)
            _configAccess(x, 1) = CheckedList8.GetItemChecked(1)
            _configAccess(x, 2) = CheckedList8.GetItemChecked(2)
            _configAccess(x, 3) = CheckedList8.GetItemChecked(3)
            _configAccess(x, 4) = CheckedList8.GetItemChecked(4)
            _configAccess(x, 5) = CheckedList8.GetItemChecked(5)
            _configAccess(x, 6) = CheckedList8.GetItemChecked(6)
            _configAccess(x, 7) = CheckedList8.GetItemChecked(7)
            _configAccess(x, 8) = CheckedList8.GetItemChecked(8)
            _configAccess(x, 9) = CheckedList8.GetItemChecked(9)
            _configAccess(x, 10) = CheckedList8.GetItemChecked(10)
        End If

        ' Kind 12 copies 11 items (0 to 10). Column 11 of row x is left unchanged.
        If _profileKind = 12 Then
            ' In this method kind 12 matches kinds 2 and 7, even though for the first list kind 12
            ' reads 21 items and kind 2 reads 20. Each kind's count is set separately for each
            ' table.
            _configAccess(x, 0) = CheckedList8.GetItemChecked(0)
            _configAccess(x, 1) = CheckedList8.GetItemChecked(1)
            _configAccess(x, 2) = CheckedList8.GetItemChecked(2)
            _configAccess(x, 3) = CheckedList8.GetItemChecked(3)
            _configAccess(x, 4) = CheckedList8.GetItemChecked(4)
            _configAccess(x, 5) = CheckedList8.GetItemChecked(5)
            _configAccess(x, 6) = CheckedList8.GetItemChecked(6)
            _configAccess(x, 7) = CheckedList8.GetItemChecked(7)
            _configAccess(x, 8) = CheckedList8.GetItemChecked(8)
            _configAccess(x, 9) = CheckedList8.GetItemChecked(9)
            _configAccess(x, 10) = CheckedList8.GetItemChecked(10)
        End If

        ' Kind 9 reads all 12 items here. In the first list it falls one column short of kind 19,
        ' but in _configAccess kinds 9 and 19 write exactly the same columns.
        If _profileKind = 9 Then
            _configAccess(x, 0) = CheckedList8.GetItemChecked(0)
            _configAccess(x, 1) = CheckedList8.GetItemChecked(1)
            _configAccess(x, 2) = CheckedList8.GetItemChecked(2)
            _configAccess(x, 3) = CheckedList8.GetItemChecked(3)
            _configAccess(x, 4) = CheckedList8.GetItemChecked(4)
            _configAccess(x, 5) = CheckedList8.GetItemChecked(5)
            _configAccess(x, 6) = CheckedList8.GetItemChecked(6)
            _configAccess(x, 7) = CheckedList8.GetItemChecked(7)
            _configAccess(x, 8) = CheckedList8.GetItemChecked(8)
            _configAccess(x, 9) = CheckedList8.GetItemChecked(9)
            _configAccess(x, 10) = CheckedList8.GetItemChecked(10)
            _configAccess(x, 11) = CheckedList8.GetItemChecked(11)
        End If

        ' Kind 19 copies items 0 to 11, the same span as kinds 1, 3, 5 and 9, so it needs no more
        ' of CheckedList8 than they do.
        If _profileKind = 19 Then
            _configAccess(x, 0) = CheckedList8.GetItemChecked(0)
            _configAccess(x, 1) = CheckedList8.GetItemChecked(1)
            _configAccess(x, 2) = CheckedList8.GetItemChecked(2)
            _configAccess(x, 3) = CheckedList8.GetItemChecked(3)
            _configAccess(x, 4) = CheckedList8.GetItemChecked(4)
            _configAccess(x, 5) = CheckedList8.GetItemChecked(5)
            _configAccess(x, 6) = CheckedList8.GetItemChecked(6)
            _configAccess(x, 7) = CheckedList8.GetItemChecked(7)
            _configAccess(x, 8) = CheckedList8.GetItemChecked(8)
            _configAccess(x, 9) = CheckedList8.GetItemChecked(9)
            _configAccess(x, 10) = CheckedList8.GetItemChecked(10)
            _configAccess(x, 11) = CheckedList8.GetItemChecked(11)
        End If

        ' Worked case: row x was saved earlier under kind 6, which wrote only columns 0 to 4. A
        ' kind 5 save now overwrites all twelve columns, so none of columns 0 to 11 keeps a value
        ' from before this call.
        If _profileKind = 5 Then
            _configAccess(x, 0) = CheckedList8.GetItemChecked(0)
            _configAccess(x, 1) = CheckedList8.GetItemChecked(1)
            _configAccess(x, 2) = CheckedList8.GetItemChecked(2)
            _configAccess(x, 3) = CheckedList8.GetItemChecked(3)
            _configAccess(x, 4) = CheckedList8.GetItemChecked(4)
            _configAccess(x, 5) = CheckedList8.GetItemChecked(5)
            _configAccess(x, 6) = CheckedList8.GetItemChecked(6)
            _configAccess(x, 7) = CheckedList8.GetItemChecked(7)
            _configAccess(x, 8) = CheckedList8.GetItemChecked(8)
            _configAccess(x, 9) = CheckedList8.GetItemChecked(9)
            _configAccess(x, 10) = CheckedList8.GetItemChecked(10)
            _configAccess(x, 11) = CheckedList8.GetItemChecked(11)
        End If

        ' Kind 7 copies 11 items (0 to 10). Column 11 of row x is left unchanged.
        If _profileKind = 7 Then
            ' Kind 7 matches kinds 2 and 12 here. Column 11 keeps a value written earlier by a
            ' 12-item kind, such as True from a kind 1 save, even though this save reads no item
            ' 11.
            _configAccess(x, 0) = CheckedList8.GetItemChecked(0)
            _configAccess(x, 1) = CheckedList8.GetItemChecked(1)
            _configAccess(x, 2) = CheckedList8.GetItemChecked(2)
            _configAccess(x, 3) = CheckedList8.GetItemChecked(3)
            _configAccess(x, 4) = CheckedList8.GetItemChecked(4)
            _configAccess(x, 5) = CheckedList8.GetItemChecked(5)
            _configAccess(x, 6) = CheckedList8.GetItemChecked(6)
            _configAccess(x, 7) = CheckedList8.GetItemChecked(7)
            _configAccess(x, 8) = CheckedList8.GetItemChecked(8)
            _configAccess(x, 9) = CheckedList8.GetItemChecked(9)
            _configAccess(x, 10) = CheckedList8.GetItemChecked(10)
        End If

        ' Kind 8 copies 10 items (0 to 9). Columns 10 and 11 of row x are left unchanged.
        If _profileKind = 8 Then
            ' Worked case: CheckedList8 holds 10 items, items 0 and 9 are ticked, and x = 0. Row 0
            ' gets True at columns 0 and 9 and False at columns 1 to 8, and columns 10 and 11 are
            ' unchanged.
            _configAccess(x, 0) = CheckedList8.GetItemChecked(0)
            _configAccess(x, 1) = CheckedList8.GetItemChecked(1)
            _configAccess(x, 2) = CheckedList8.GetItemChecked(2)
            _configAccess(x, 3) = CheckedList8.GetItemChecked(3)
            _configAccess(x, 4) = CheckedList8.GetItemChecked(4)
            _configAccess(x, 5) = CheckedList8.GetItemChecked(5)
            _configAccess(x, 6) = CheckedList8.GetItemChecked(6)
            _configAccess(x, 7) = CheckedList8.GetItemChecked(7)
            _configAccess(x, 8) = CheckedList8.GetItemChecked(8)
            _configAccess(x, 9) = CheckedList8.GetItemChecked(9)
        End If

        ' Kind 6 copies only 5 items (0 to 4), the fewest in this method. Columns 5 and up of row
        ' x are left unchanged.
        If _profileKind = 6 Then
            ' Kind 6 is again the narrowest kind, as in the first list. CheckedList8 needs only 5
            ' items, and columns 5 to 11 of row x hold whatever a wider kind last stored.
            _configAccess(x, 0) = CheckedList8.GetItemChecked(0)
            _configAccess(x, 1) = CheckedList8.GetItemChecked(1)
            _configAccess(x, 2) = CheckedList8.GetItemChecked(2)
            _configAccess(x, 3) = CheckedList8.GetItemChecked(3)
            _configAccess(x, 4) = CheckedList8.GetItemChecked(4)
        End If
    End Sub

    ''' <summary>
    ''' CheckedList9 feeds two different tables depending on the kind. Kinds 1, 3 and 5 write row x
    ''' of _invoicingAccess, and kinds 7, 8, 12 and 19 write row x of _managementAccess. Kinds 2, 6
    ''' and 9 write to neither, so CheckedList9 ticks are dropped for them. Each call changes at
    ''' most one of the two tables, and the other table's row x keeps its earlier values. Whatever
    ''' CheckedList9 holds must match the table being filled: 7 items for the invoicing kinds, and
    ''' up to 23 items for kind 12.
    ''' </summary>
    Private Sub SaveThirdListChecks(ByVal x As Integer)
        ' Kind 1 copies 7 items (0 to 6) into _invoicingAccess, and _managementAccess is not
        ' touched. Kinds 3 and 5 below do exactly the same.
        If _profileKind = 1 Then
            ' Worked case: x = 2, CheckedList9 holds 7 items, and items 1 and 6 are ticked. Row 2
            ' of _invoicingAccess gets True in columns 1 and 6 and False in columns 0 and 2 to 5.
            ' Row 2 of _managementAccess is neither read nor written.
            _invoicingAccess(x, 0) = CheckedList9.GetItemChecked(0)
            _invoicingAccess(x, 1) = CheckedList9.GetItemChecked(1)
            _invoicingAccess(x, 2) = CheckedList9.GetItemChecked(2)
            _invoicingAccess(x, 3) = CheckedList9.GetItemChecked(3)
            _invoicingAccess(x, 4) = CheckedList9.GetItemChecked(4)
            _invoicingAccess(x, 5) = CheckedList9.GetItemChecked(5)
            ' Column 6 is the last invoicing column. Nothing in this method writes column 7 or
            ' above of _invoicingAccess.
            _invoicingAccess(x, 6) = CheckedList9.GetItemChecked(6)
        End If
        ' Kind 5 is tested before kind 3 here, unlike the order in the other two methods. Since at
        ' most one test matches, the order of these blocks has no effect on the result.
        If _profileKind = 5 Then
            _invoicingAccess(x, 0) = CheckedList9.GetItemChecked(0)
            _invoicingAccess(x, 1) = CheckedList9.GetItemChecked(1)
            _invoicingAccess(x, 2) = CheckedList9.GetItemChecked(2)
            _invoicingAccess(x, 3) = CheckedList9.GetItemChecked(3)
            _invoicingAccess(x, 4) = CheckedList9.GetItemChecked(4)
            _invoicingAccess(x, 5) = CheckedList9.GetItemChecked(5)
            _invoicingAccess(x, 6) = CheckedList9.GetItemChecked(6)
        End If
        ' Kind 3 is the last of the three invoicing kinds. All three write columns 0 to 6, so
        ' _invoicingAccess needs at least 7 columns.
        If _profileKind = 3 Then
            _invoicingAccess(x, 0) = CheckedList9.GetItemChecked(0)
            _invoicingAccess(x, 1) = CheckedList9.GetItemChecked(1)
            _invoicingAccess(x, 2) = CheckedList9.GetItemChecked(2)
            _invoicingAccess(x, 3) = CheckedList9.GetItemChecked(3)
            _invoicingAccess(x, 4) = CheckedList9.GetItemChecked(4)
            _invoicingAccess(x, 5) = CheckedList9.GetItemChecked(5)
            _invoicingAccess(x, 6) = CheckedList9.GetItemChecked(6)
        End If

        ' From here on, the kinds write _managementAccess instead of _invoicingAccess. Kind 7
        ' copies 18 items (0 to 17).
        If _profileKind = 7 Then
            ' Worked case: row x is saved under kind 1, which sets invoicing columns, and then
            ' saved again under kind 7. Row x of _invoicingAccess keeps its kind 1 values, because
            ' no management kind writes that table. CheckedList9 needs 18 items here, far more
            ' than the 7 the invoicing kinds read.
            _managementAccess(x, 0) = CheckedList9.GetItemChecked(0)
            _managementAccess(x, 1) = CheckedList9.GetItemChecked(1)
            _managementAccess(x, 2) = CheckedList9.GetItemChecked(2)
            _managementAccess(x, 3) = CheckedList9.GetItemChecked(3)
            _managementAccess(x, 4) = CheckedList9.GetItemChecked(4)
            _managementAccess(x, 5) = CheckedList9.GetItemChecked(5)
            _managementAccess(x, 6) = CheckedList9.GetItemChecked(6)
            _managementAccess(x, 7) = CheckedList9.GetItemChecked(7)
            _managementAccess(x, 8) = CheckedList9.GetItemChecked(8)
            _managementAccess(x, 9) = CheckedList9.GetItemChecked(9)
            _managementAccess(x, 10) = CheckedList9.GetItemChecked(10)
            _managementAccess(x, 11) = CheckedList9.GetItemChecked(11)
            _managementAccess(x, 12) = CheckedList9.GetItemChecked(12)
            _managementAccess(x, 13) = CheckedList9.GetItemChecked(13)
            _managementAccess(x, 14) = CheckedList9.GetItemChecked(14)
            _managementAccess(x, 15) = CheckedList9.GetItemChecked(15)
            _managementAccess(x, 16) = CheckedList9.GetItemChecked(16)
            _managementAccess(x, 17) = CheckedList9.GetItemChecked(17)
        End If

        ' Kind 8 copies 17 items (0 to 16). Column 17 and up of row x are left unchanged.
        If _profileKind = 8 Then
            ' Kind 8 reads one item fewer than kind 7. A CheckedList9 with 17 items suits kind 8,
            ' but makes kind 7 throw at item 17 after writing columns 0 to 16.
            _managementAccess(x, 0) = CheckedList9.GetItemChecked(0)
            _managementAccess(x, 1) = CheckedList9.GetItemChecked(1)
            _managementAccess(x, 2) = CheckedList9.GetItemChecked(2)
            _managementAccess(x, 3) = CheckedList9.GetItemChecked(3)
            _managementAccess(x, 4) = CheckedList9.GetItemChecked(4)
            _managementAccess(x, 5) = CheckedList9.GetItemChecked(5)
            _managementAccess(x, 6) = CheckedList9.GetItemChecked(6)
            _managementAccess(x, 7) = CheckedList9.GetItemChecked(7)
            _managementAccess(x, 8) = CheckedList9.GetItemChecked(8)
            _managementAccess(x, 9) = CheckedList9.GetItemChecked(9)
            _managementAccess(x, 10) = CheckedList9.GetItemChecked(10)
            _managementAccess(x, 11) = CheckedList9.GetItemChecked(11)
            _managementAccess(x, 12) = CheckedList9.GetItemChecked(12)
            _managementAccess(x, 13) = CheckedList9.GetItemChecked(13)
            _managementAccess(x, 14) = CheckedList9.GetItemChecked(14)
            _managementAccess(x, 15) = CheckedList9.GetItemChecked(15)
            _managementAccess(x, 16) = CheckedList9.GetItemChecked(16)
        End If

        ' Kind 12 copies 23 items (0 to 22), the widest use of CheckedList9. CheckedList9 must
        ' therefore hold at least 23 items when this kind is active.
        If _profileKind = 12 Then
            ' Besides the item count, kind 12 needs the second dimension of _managementAccess to
            ' reach index 22. It is the only kind in this method that writes column 22.
            _managementAccess(x, 0) = CheckedList9.GetItemChecked(0)
            _managementAccess(x, 1) = CheckedList9.GetItemChecked(1)
            _managementAccess(x, 2) = CheckedList9.GetItemChecked(2)
            _managementAccess(x, 3) = CheckedList9.GetItemChecked(3)
            _managementAccess(x, 4) = CheckedList9.GetItemChecked(4)
            _managementAccess(x, 5) = CheckedList9.GetItemChecked(5)
            _managementAccess(x, 6) = CheckedList9.GetItemChecked(6)
            _managementAccess(x, 7) = CheckedList9.GetItemChecked(7)
            _managementAccess(x, 8) = CheckedList9.GetItemChecked(8)
            _managementAccess(x, 9) = CheckedList9.GetItemChecked(9)
            _managementAccess(x, 10) = CheckedList9.GetItemChecked(10)
            _managementAccess(x, 11) = CheckedList9.GetItemChecked(11)
            _managementAccess(x, 12) = CheckedList9.GetItemChecked(12)
            _managementAccess(x, 13) = CheckedList9.GetItemChecked(13)
            _managementAccess(x, 14) = CheckedList9.GetItemChecked(14)
            _managementAccess(x, 15) = CheckedList9.GetItemChecked(15)
            _managementAccess(x, 16) = CheckedList9.GetItemChecked(16)
            _managementAccess(x, 17) = CheckedList9.GetItemChecked(17)
            _managementAccess(x, 18) = CheckedList9.GetItemChecked(18)
            _managementAccess(x, 19) = CheckedList9.GetItemChecked(19)
            _managementAccess(x, 20) = CheckedList9.GetItemChecked(20)
            _managementAccess(x, 21) = CheckedList9.GetItemChecked(21)
            ' Column 22 is the highest column of _managementAccess written anywhere in this
            ' method.
            _managementAccess(x, 22) = CheckedList9.GetItemChecked(22)
        End If

        ' Kind 19 copies 22 items (0 to 21). Column 22 of row x is left unchanged.
        If _profileKind = 19 Then
            ' Worked case: row x is saved under kind 12 with column 22 True, then under kind 19
            ' with nothing ticked. Columns 0 to 21 become False, and column 22 stays True.
            _managementAccess(x, 0) = CheckedList9.GetItemChecked(0)
            _managementAccess(x, 1) = CheckedList9.GetItemChecked(1)
            _managementAccess(x, 2) = CheckedList9.GetItemChecked(2)
            _managementAccess(x, 3) = CheckedList9.GetItemChecked(3)
            _managementAccess(x, 4) = CheckedList9.GetItemChecked(4)
            _managementAccess(x, 5) = CheckedList9.GetItemChecked(5)
            _managementAccess(x, 6) = CheckedList9.GetItemChecked(6)
            _managementAccess(x, 7) = CheckedList9.GetItemChecked(7)
            _managementAccess(x, 8) = CheckedList9.GetItemChecked(8)
            _managementAccess(x, 9) = CheckedList9.GetItemChecked(9)
            _managementAccess(x, 10) = CheckedList9.GetItemChecked(10)
            _managementAccess(x, 11) = CheckedList9.GetItemChecked(11)
            _managementAccess(x, 12) = CheckedList9.GetItemChecked(12)
            _managementAccess(x, 13) = CheckedList9.GetItemChecked(13)
            _managementAccess(x, 14) = CheckedList9.GetItemChecked(14)
            _managementAccess(x, 15) = CheckedList9.GetItemChecked(15)
            _managementAccess(x, 16) = CheckedList9.GetItemChecked(16)
            _managementAccess(x, 17) = CheckedList9.GetItemChecked(17)
            _managementAccess(x, 18) = CheckedList9.GetItemChecked(18)
            _managementAccess(x, 19) = CheckedList9.GetItemChecked(19)
            _managementAccess(x, 20) = CheckedList9.GetItemChecked(20)
            _managementAccess(x, 21) = CheckedList9.GetItemChecked(21)
        End If

    End Sub

End Class
