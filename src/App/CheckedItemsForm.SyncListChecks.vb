Imports CapaDatos
Imports CapaDatos_Comunicaciones
Imports CapaDatos_Gestion
Imports CapaUtil
Imports CapaDatos_Stocks
Imports CapaDatosProcesos
Imports CapaRecursos
Imports Traducs

Partial Public Class CheckedItemsForm
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' Copies row x of _checkedItems onto the check boxes of CheckedList1. How many items are
    ''' copied depends on _profileKind, and items past that count keep their current state. A kind
    ''' with no block below, for example 4, leaves the list untouched. x must be a valid first index
    ''' of _checkedItems.
    ''' </summary>
    Private Sub SyncFirstListChecks(ByVal x As Integer)

        ' These are separate If statements, not ElseIf, but nothing inside them changes
        ' _profileKind, so at most one block runs per call. CheckedList1 must already hold at
        ' least as many items as the block sets, otherwise SetItemChecked throws
        ' ArgumentOutOfRangeException. Kind 1 copies 20 items, 0 to 19.
        If _profileKind = 1 Then
            ' SetItemChecked raises ItemCheck whenever it changes an item's state, so any
            ' ItemCheck handler runs once per changed item during this sync. While the handler
            ' runs, the item still reports its old state and the copied value is in NewValue.
            CheckedList1.SetItemChecked(0, _checkedItems(x, 0))
            ' Item i always takes column i of row x. There is no offset between list index and
            ' array column, so reordering the items of CheckedList1 without reordering the columns
            ' of _checkedItems would give each stored state to a different item.
            CheckedList1.SetItemChecked(1, _checkedItems(x, 1))
            CheckedList1.SetItemChecked(2, _checkedItems(x, 2))
            CheckedList1.SetItemChecked(3, _checkedItems(x, 3))
            CheckedList1.SetItemChecked(4, _checkedItems(x, 4))
            ' Each call finishes before the next starts, so items change one at a time in
            ' ascending index order. Any ItemCheck handler sees item 5 change only after items 0
            ' to 4 already hold row x.
            CheckedList1.SetItemChecked(5, _checkedItems(x, 5))
            CheckedList1.SetItemChecked(6, _checkedItems(x, 6))
            CheckedList1.SetItemChecked(7, _checkedItems(x, 7))
            CheckedList1.SetItemChecked(8, _checkedItems(x, 8))
            CheckedList1.SetItemChecked(9, _checkedItems(x, 9))
            ' Nothing is rolled back if the block stops partway. If _checkedItems had only 10
            ' columns, reading column 10 here would throw IndexOutOfRangeException before this
            ' call runs. Items 0 to 9 would then hold row x, while item 10 onward keep their old
            ' states.
            CheckedList1.SetItemChecked(10, _checkedItems(x, 10))
            CheckedList1.SetItemChecked(11, _checkedItems(x, 11))
            CheckedList1.SetItemChecked(12, _checkedItems(x, 12))
            CheckedList1.SetItemChecked(13, _checkedItems(x, 13))
            CheckedList1.SetItemChecked(14, _checkedItems(x, 14))
            ' SetItemChecked sets only Checked or Unchecked: True gives Checked and False gives
            ' Unchecked. An item that shows Indeterminate before the sync loses that state once
            ' its index is reached.
            CheckedList1.SetItemChecked(15, _checkedItems(x, 15))
            CheckedList1.SetItemChecked(16, _checkedItems(x, 16))
            CheckedList1.SetItemChecked(17, _checkedItems(x, 17))
            CheckedList1.SetItemChecked(18, _checkedItems(x, 18))
            ' Last item for kind 1. With x = 0, item 19 takes _checkedItems(0, 19). A CheckedList1
            ' holding only 19 items would throw here, after items 0 to 18 have already been set.
            CheckedList1.SetItemChecked(19, _checkedItems(x, 19))
        End If
        ' Kind 3 copies 25 items, 0 to 24. That is the most any kind copies into CheckedList1, so
        ' _checkedItems needs at least 25 columns for it.
        If _profileKind = 3 Then
            ' Kind 3's block starts again from item 0 and shares no code with the others. Any
            ' change to how a single item is copied has to be repeated in every block of both
            ' methods to keep the kinds consistent.
            CheckedList1.SetItemChecked(0, _checkedItems(x, 0))
            CheckedList1.SetItemChecked(1, _checkedItems(x, 1))
            CheckedList1.SetItemChecked(2, _checkedItems(x, 2))
            CheckedList1.SetItemChecked(3, _checkedItems(x, 3))
            CheckedList1.SetItemChecked(4, _checkedItems(x, 4))
            CheckedList1.SetItemChecked(5, _checkedItems(x, 5))
            ' An ItemCheck handler can assign a different NewValue. The item then ends with that
            ' value rather than the one read from _checkedItems, so after the sync the list and
            ' row x can differ.
            CheckedList1.SetItemChecked(6, _checkedItems(x, 6))
            CheckedList1.SetItemChecked(7, _checkedItems(x, 7))
            CheckedList1.SetItemChecked(8, _checkedItems(x, 8))
            CheckedList1.SetItemChecked(9, _checkedItems(x, 9))
            CheckedList1.SetItemChecked(10, _checkedItems(x, 10))
            CheckedList1.SetItemChecked(11, _checkedItems(x, 11))
            ' _checkedItems is only read in this method. Nothing here writes list state back into
            ' the array, so clicks on CheckedList1 do not change row x through these calls.
            CheckedList1.SetItemChecked(12, _checkedItems(x, 12))
            CheckedList1.SetItemChecked(13, _checkedItems(x, 13))
            CheckedList1.SetItemChecked(14, _checkedItems(x, 14))
            CheckedList1.SetItemChecked(15, _checkedItems(x, 15))
            CheckedList1.SetItemChecked(16, _checkedItems(x, 16))
            CheckedList1.SetItemChecked(17, _checkedItems(x, 17))
            CheckedList1.SetItemChecked(18, _checkedItems(x, 18))
            CheckedList1.SetItemChecked(19, _checkedItems(x, 19))
            ' Items 22 to 24 are set under kind 3 alone, and items 20 and 21 only under kinds 3
            ' and 5. Every other kind stops before item 20 and leaves these items as they were.
            CheckedList1.SetItemChecked(20, _checkedItems(x, 20))
            CheckedList1.SetItemChecked(21, _checkedItems(x, 21))
            CheckedList1.SetItemChecked(22, _checkedItems(x, 22))
            CheckedList1.SetItemChecked(23, _checkedItems(x, 23))
            ' With x = 1, item 24 takes _checkedItems(1, 24), the last value this block reads.
            ' CheckedList1 needs at least 25 items, or this call throws after items 0 to 23 are
            ' set.
            CheckedList1.SetItemChecked(24, _checkedItems(x, 24))
        End If
        ' Kind 2 copies 15 items, 0 to 14.
        If _profileKind = 2 Then
            ' x is not checked against the bounds of _checkedItems. A negative x, or one past the
            ' last row, throws IndexOutOfRangeException on this first read, before any item of
            ' CheckedList1 changes.
            CheckedList1.SetItemChecked(0, _checkedItems(x, 0))
            CheckedList1.SetItemChecked(1, _checkedItems(x, 1))
            CheckedList1.SetItemChecked(2, _checkedItems(x, 2))
            CheckedList1.SetItemChecked(3, _checkedItems(x, 3))
            CheckedList1.SetItemChecked(4, _checkedItems(x, 4))
            CheckedList1.SetItemChecked(5, _checkedItems(x, 5))
            CheckedList1.SetItemChecked(6, _checkedItems(x, 6))
            CheckedList1.SetItemChecked(7, _checkedItems(x, 7))
            ' Kind 2's range, 0 to 14, is a prefix of kind 1's. If _profileKind changes from 1 to
            ' 2 and the list is synced again, items 15 to 19 keep whatever states the kind 1 sync
            ' gave them.
            CheckedList1.SetItemChecked(8, _checkedItems(x, 8))
            CheckedList1.SetItemChecked(9, _checkedItems(x, 9))
            CheckedList1.SetItemChecked(10, _checkedItems(x, 10))
            CheckedList1.SetItemChecked(11, _checkedItems(x, 11))
            CheckedList1.SetItemChecked(12, _checkedItems(x, 12))
            CheckedList1.SetItemChecked(13, _checkedItems(x, 13))
            ' Last item for kind 2. With x = 3, item 14 takes _checkedItems(3, 14), and item 15
            ' onward are not touched.
            CheckedList1.SetItemChecked(14, _checkedItems(x, 14))
        End If
        ' Kind 12 copies 11 items, 0 to 10, the same count as kind 6 further down.
        If _profileKind = 12 Then
            ' The blocks are not in numeric order of kind (1, 3, 2, 12, 9, 19, 5, 7, 8, 6). Each
            ' test is an exact equality and at most one matches, so the order does not change the
            ' result.
            CheckedList1.SetItemChecked(0, _checkedItems(x, 0))
            CheckedList1.SetItemChecked(1, _checkedItems(x, 1))
            CheckedList1.SetItemChecked(2, _checkedItems(x, 2))
            CheckedList1.SetItemChecked(3, _checkedItems(x, 3))
            CheckedList1.SetItemChecked(4, _checkedItems(x, 4))
            ' SetItemChecked changes only the check state. The selected item of CheckedList1 is
            ' left as it was during the whole sync.
            CheckedList1.SetItemChecked(5, _checkedItems(x, 5))
            CheckedList1.SetItemChecked(6, _checkedItems(x, 6))
            CheckedList1.SetItemChecked(7, _checkedItems(x, 7))
            CheckedList1.SetItemChecked(8, _checkedItems(x, 8))
            CheckedList1.SetItemChecked(9, _checkedItems(x, 9))
            ' Last item for kind 12. With x = 0, item 10 takes _checkedItems(0, 10), so a
            ' CheckedList1 of 11 items is enough for this kind.
            CheckedList1.SetItemChecked(10, _checkedItems(x, 10))
        End If
        ' Kind 9 copies 17 items, 0 to 16. With x = 2, item 16 takes _checkedItems(2, 16), and
        ' items from 17 on are left as they are.
        If _profileKind = 9 Then
            ' Kind 9 begins here. It copies more items than kinds 2, 12, 19, 7, 8 and 6, and fewer
            ' than kinds 1, 3 and 5.
            CheckedList1.SetItemChecked(0, _checkedItems(x, 0))
            CheckedList1.SetItemChecked(1, _checkedItems(x, 1))
            CheckedList1.SetItemChecked(2, _checkedItems(x, 2))
            CheckedList1.SetItemChecked(3, _checkedItems(x, 3))
            CheckedList1.SetItemChecked(4, _checkedItems(x, 4))
            CheckedList1.SetItemChecked(5, _checkedItems(x, 5))
            CheckedList1.SetItemChecked(6, _checkedItems(x, 6))
            ' The same row x is used for every item in the block. One call therefore always copies
            ' a single row and never mixes values from two rows.
            CheckedList1.SetItemChecked(7, _checkedItems(x, 7))
            CheckedList1.SetItemChecked(8, _checkedItems(x, 8))
            CheckedList1.SetItemChecked(9, _checkedItems(x, 9))
            CheckedList1.SetItemChecked(10, _checkedItems(x, 10))
            CheckedList1.SetItemChecked(11, _checkedItems(x, 11))
            CheckedList1.SetItemChecked(12, _checkedItems(x, 12))
            CheckedList1.SetItemChecked(13, _checkedItems(x, 13))
            CheckedList1.SetItemChecked(14, _checkedItems(x, 14))
            CheckedList1.SetItemChecked(15, _checkedItems(x, 15))
            ' CheckedList1 needs at least 17 items for kind 9, and _checkedItems needs at least 17
            ' columns.
            CheckedList1.SetItemChecked(16, _checkedItems(x, 16))
        End If

        ' Kind 19 copies 13 items, 0 to 12.
        If _profileKind = 19 Then
            ' Kind 19 copies 13 items here but 32 into CheckedList5, the largest gap between the
            ' two methods for any kind.
            CheckedList1.SetItemChecked(0, _checkedItems(x, 0))
            CheckedList1.SetItemChecked(1, _checkedItems(x, 1))
            CheckedList1.SetItemChecked(2, _checkedItems(x, 2))
            CheckedList1.SetItemChecked(3, _checkedItems(x, 3))
            CheckedList1.SetItemChecked(4, _checkedItems(x, 4))
            CheckedList1.SetItemChecked(5, _checkedItems(x, 5))
            CheckedList1.SetItemChecked(6, _checkedItems(x, 6))
            CheckedList1.SetItemChecked(7, _checkedItems(x, 7))
            CheckedList1.SetItemChecked(8, _checkedItems(x, 8))
            CheckedList1.SetItemChecked(9, _checkedItems(x, 9))
            CheckedList1.SetItemChecked(10, _checkedItems(x, 10))
            CheckedList1.SetItemChecked(11, _checkedItems(x, 11))
            ' Last item for kind 19. With x = 4, item 12 takes _checkedItems(4, 12), and item 13
            ' onward are left as they are.
            CheckedList1.SetItemChecked(12, _checkedItems(x, 12))
        End If
        ' Kind 5 copies 22 items, 0 to 21.
        If _profileKind = 5 Then
            ' Kind 5 copies 22 items: more than kind 1's 20 and fewer than kind 3's 25.
            CheckedList1.SetItemChecked(0, _checkedItems(x, 0))
            CheckedList1.SetItemChecked(1, _checkedItems(x, 1))
            CheckedList1.SetItemChecked(2, _checkedItems(x, 2))
            CheckedList1.SetItemChecked(3, _checkedItems(x, 3))
            CheckedList1.SetItemChecked(4, _checkedItems(x, 4))
            CheckedList1.SetItemChecked(5, _checkedItems(x, 5))
            CheckedList1.SetItemChecked(6, _checkedItems(x, 6))
            CheckedList1.SetItemChecked(7, _checkedItems(x, 7))
            CheckedList1.SetItemChecked(8, _checkedItems(x, 8))
            CheckedList1.SetItemChecked(9, _checkedItems(x, 9))
            CheckedList1.SetItemChecked(10, _checkedItems(x, 10))
            CheckedList1.SetItemChecked(11, _checkedItems(x, 11))
            CheckedList1.SetItemChecked(12, _checkedItems(x, 12))
            CheckedList1.SetItemChecked(13, _checkedItems(x, 13))
            CheckedList1.SetItemChecked(14, _checkedItems(x, 14))
            CheckedList1.SetItemChecked(15, _checkedItems(x, 15))
            CheckedList1.SetItemChecked(16, _checkedItems(x, 16))
            CheckedList1.SetItemChecked(17, _checkedItems(x, 17))
            CheckedList1.SetItemChecked(18, _checkedItems(x, 18))
            CheckedList1.SetItemChecked(19, _checkedItems(x, 19))
            CheckedList1.SetItemChecked(20, _checkedItems(x, 20))
            ' Last item for kind 5. With x = 0, item 21 takes _checkedItems(0, 21). This is the
            ' only block besides kind 3's that sets items 20 and 21.
            CheckedList1.SetItemChecked(21, _checkedItems(x, 21))
        End If
        ' Kind 7 copies 14 items, 0 to 13.
        If _profileKind = 7 Then
            ' Kind 7 begins here. Its range, 0 to 13, sits between kind 8's 0 to 11 and kind 2's 0
            ' to 14.
            CheckedList1.SetItemChecked(0, _checkedItems(x, 0))
            CheckedList1.SetItemChecked(1, _checkedItems(x, 1))
            CheckedList1.SetItemChecked(2, _checkedItems(x, 2))
            CheckedList1.SetItemChecked(3, _checkedItems(x, 3))
            CheckedList1.SetItemChecked(4, _checkedItems(x, 4))
            CheckedList1.SetItemChecked(5, _checkedItems(x, 5))
            CheckedList1.SetItemChecked(6, _checkedItems(x, 6))
            CheckedList1.SetItemChecked(7, _checkedItems(x, 7))
            CheckedList1.SetItemChecked(8, _checkedItems(x, 8))
            CheckedList1.SetItemChecked(9, _checkedItems(x, 9))
            CheckedList1.SetItemChecked(10, _checkedItems(x, 10))
            CheckedList1.SetItemChecked(11, _checkedItems(x, 11))
            CheckedList1.SetItemChecked(12, _checkedItems(x, 12))
            ' Last item for kind 7. With x = 2, item 13 takes _checkedItems(2, 13). CheckedList1
            ' needs at least 14 items.
            CheckedList1.SetItemChecked(13, _checkedItems(x, 13))
        End If

        ' Kind 8 copies 12 items, 0 to 11.
        If _profileKind = 8 Then
            ' Kind 8 copies 12 items here but 24 into CheckedList5, so its second list needs twice
            ' as many items as its first.
            CheckedList1.SetItemChecked(0, _checkedItems(x, 0))
            CheckedList1.SetItemChecked(1, _checkedItems(x, 1))
            CheckedList1.SetItemChecked(2, _checkedItems(x, 2))
            CheckedList1.SetItemChecked(3, _checkedItems(x, 3))
            CheckedList1.SetItemChecked(4, _checkedItems(x, 4))
            CheckedList1.SetItemChecked(5, _checkedItems(x, 5))
            CheckedList1.SetItemChecked(6, _checkedItems(x, 6))
            CheckedList1.SetItemChecked(7, _checkedItems(x, 7))
            CheckedList1.SetItemChecked(8, _checkedItems(x, 8))
            CheckedList1.SetItemChecked(9, _checkedItems(x, 9))
            CheckedList1.SetItemChecked(10, _checkedItems(x, 10))
            ' Last item for kind 8. With x = 1, item 11 takes _checkedItems(1, 11).
            CheckedList1.SetItemChecked(11, _checkedItems(x, 11))
        End If

        ' Kind 6 copies 11 items, 0 to 10.
        If _profileKind = 6 Then
            ' Kind 6 copies the same 11 items as kind 12. For this list, switching between those
            ' two kinds changes nothing about which items are set.
            CheckedList1.SetItemChecked(0, _checkedItems(x, 0))
            CheckedList1.SetItemChecked(1, _checkedItems(x, 1))
            CheckedList1.SetItemChecked(2, _checkedItems(x, 2))
            CheckedList1.SetItemChecked(3, _checkedItems(x, 3))
            CheckedList1.SetItemChecked(4, _checkedItems(x, 4))
            CheckedList1.SetItemChecked(5, _checkedItems(x, 5))
            CheckedList1.SetItemChecked(6, _checkedItems(x, 6))
            CheckedList1.SetItemChecked(7, _checkedItems(x, 7))
            CheckedList1.SetItemChecked(8, _checkedItems(x, 8))
            CheckedList1.SetItemChecked(9, _checkedItems(x, 9))
            ' Last item for kind 6. With x = 0, item 10 takes _checkedItems(0, 10). Under this
            ' kind the method reads only columns 0 to 10 of the row.
            CheckedList1.SetItemChecked(10, _checkedItems(x, 10))
        End If


    End Sub

    ''' <summary>
    ''' Copies row x of _firstListStates onto CheckedList5, with its own item count for each kind. A
    ''' kind does not copy the same number of items here as into CheckedList1; kind 6 copies 11
    ''' there and 8 here. A kind with no block below leaves CheckedList5 unchanged. Neither sync
    ''' method calls the other, so each list is refreshed only when its own method runs. x must be a
    ''' valid first index of _firstListStates.
    ''' </summary>
    Private Sub SyncSecondListChecks(ByVal x As Integer)

        ' As in the first list, at most one block runs because _profileKind is not changed inside
        ' them. CheckedList5 must hold at least as many items as the block sets, or SetItemChecked
        ' throws ArgumentOutOfRangeException. Kind 1 copies 29 items, 0 to 28.
        If _profileKind = 1 Then
            ' Item i of CheckedList5 takes column i of row x of _firstListStates, the same
            ' index-to-column rule as the first list but with a different array. A caller passing
            ' the same x to both methods needs x to be a valid row of both arrays.
            CheckedList5.SetItemChecked(0, _firstListStates(x, 0))
            CheckedList5.SetItemChecked(1, _firstListStates(x, 1))
            CheckedList5.SetItemChecked(2, _firstListStates(x, 2))
            CheckedList5.SetItemChecked(3, _firstListStates(x, 3))
            CheckedList5.SetItemChecked(4, _firstListStates(x, 4))
            CheckedList5.SetItemChecked(5, _firstListStates(x, 5))
            CheckedList5.SetItemChecked(6, _firstListStates(x, 6))
            CheckedList5.SetItemChecked(7, _firstListStates(x, 7))
            CheckedList5.SetItemChecked(8, _firstListStates(x, 8))
            CheckedList5.SetItemChecked(9, _firstListStates(x, 9))
            ' As in the first list, an exception partway through a block leaves the earlier items
            ' already set and the later ones unchanged.
            CheckedList5.SetItemChecked(10, _firstListStates(x, 10))
            CheckedList5.SetItemChecked(11, _firstListStates(x, 11))
            CheckedList5.SetItemChecked(12, _firstListStates(x, 12))
            CheckedList5.SetItemChecked(13, _firstListStates(x, 13))
            CheckedList5.SetItemChecked(14, _firstListStates(x, 14))
            CheckedList5.SetItemChecked(15, _firstListStates(x, 15))
            CheckedList5.SetItemChecked(16, _firstListStates(x, 16))
            CheckedList5.SetItemChecked(17, _firstListStates(x, 17))
            CheckedList5.SetItemChecked(18, _firstListStates(x, 18))
            CheckedList5.SetItemChecked(19, _firstListStates(x, 19))
            ' Kind 1 copies 29 items here against 20 into CheckedList1. It therefore needs
            ' _firstListStates with at least 29 columns and CheckedList5 with at least 29 items.
            CheckedList5.SetItemChecked(20, _firstListStates(x, 20))
            CheckedList5.SetItemChecked(21, _firstListStates(x, 21))
            CheckedList5.SetItemChecked(22, _firstListStates(x, 22))
            CheckedList5.SetItemChecked(23, _firstListStates(x, 23))
            CheckedList5.SetItemChecked(24, _firstListStates(x, 24))
            CheckedList5.SetItemChecked(25, _firstListStates(x, 25))
            CheckedList5.SetItemChecked(26, _firstListStates(x, 26))
            CheckedList5.SetItemChecked(27, _firstListStates(x, 27))
            ' Last item for kind 1. With x = 0, item 28 takes _firstListStates(0, 28).
            CheckedList5.SetItemChecked(28, _firstListStates(x, 28))
        End If
        ' Kind 3 copies 29 items, 0 to 28, the same range as kinds 1 and 5.
        If _profileKind = 3 Then
            ' Kinds 1, 3 and 5 copy identical ranges here and behave the same for CheckedList5.
            ' Into CheckedList1 the same three kinds copy 20, 25 and 22 items.
            CheckedList5.SetItemChecked(0, _firstListStates(x, 0))
            CheckedList5.SetItemChecked(1, _firstListStates(x, 1))
            CheckedList5.SetItemChecked(2, _firstListStates(x, 2))
            CheckedList5.SetItemChecked(3, _firstListStates(x, 3))
            CheckedList5.SetItemChecked(4, _firstListStates(x, 4))
            CheckedList5.SetItemChecked(5, _firstListStates(x, 5))
            CheckedList5.SetItemChecked(6, _firstListStates(x, 6))
            CheckedList5.SetItemChecked(7, _firstListStates(x, 7))
            CheckedList5.SetItemChecked(8, _firstListStates(x, 8))
            CheckedList5.SetItemChecked(9, _firstListStates(x, 9))
            CheckedList5.SetItemChecked(10, _firstListStates(x, 10))
            CheckedList5.SetItemChecked(11, _firstListStates(x, 11))
            CheckedList5.SetItemChecked(12, _firstListStates(x, 12))
            CheckedList5.SetItemChecked(13, _firstListStates(x, 13))
            ' Every change made here raises ItemCheck on CheckedList5 rather than on CheckedList1.
            ' Each list's handlers fire only during its own sync method.
            CheckedList5.SetItemChecked(14, _firstListStates(x, 14))
            CheckedList5.SetItemChecked(15, _firstListStates(x, 15))
            CheckedList5.SetItemChecked(16, _firstListStates(x, 16))
            CheckedList5.SetItemChecked(17, _firstListStates(x, 17))
            CheckedList5.SetItemChecked(18, _firstListStates(x, 18))
            CheckedList5.SetItemChecked(19, _firstListStates(x, 19))
            CheckedList5.SetItemChecked(20, _firstListStates(x, 20))
            CheckedList5.SetItemChecked(21, _firstListStates(x, 21))
            CheckedList5.SetItemChecked(22, _firstListStates(x, 22))
            CheckedList5.SetItemChecked(23, _firstListStates(x, 23))
            CheckedList5.SetItemChecked(24, _firstListStates(x, 24))
            CheckedList5.SetItemChecked(25, _firstListStates(x, 25))
            CheckedList5.SetItemChecked(26, _firstListStates(x, 26))
            CheckedList5.SetItemChecked(27, _firstListStates(x, 27))
            ' Last item for kind 3. With x = 2, item 28 takes _firstListStates(2, 28).
            CheckedList5.SetItemChecked(28, _firstListStates(x, 28))
        End If
        ' Kind 2 copies 20 items, 0 to 19.
        If _profileKind = 2 Then
            ' Kind 2 copies 20 items here and 15 into CheckedList1.
            CheckedList5.SetItemChecked(0, _firstListStates(x, 0))
            CheckedList5.SetItemChecked(1, _firstListStates(x, 1))
            CheckedList5.SetItemChecked(2, _firstListStates(x, 2))
            CheckedList5.SetItemChecked(3, _firstListStates(x, 3))
            CheckedList5.SetItemChecked(4, _firstListStates(x, 4))
            CheckedList5.SetItemChecked(5, _firstListStates(x, 5))
            CheckedList5.SetItemChecked(6, _firstListStates(x, 6))
            CheckedList5.SetItemChecked(7, _firstListStates(x, 7))
            CheckedList5.SetItemChecked(8, _firstListStates(x, 8))
            CheckedList5.SetItemChecked(9, _firstListStates(x, 9))
            CheckedList5.SetItemChecked(10, _firstListStates(x, 10))
            CheckedList5.SetItemChecked(11, _firstListStates(x, 11))
            CheckedList5.SetItemChecked(12, _firstListStates(x, 12))
            CheckedList5.SetItemChecked(13, _firstListStates(x, 13))
            CheckedList5.SetItemChecked(14, _firstListStates(x, 14))
            CheckedList5.SetItemChecked(15, _firstListStates(x, 15))
            CheckedList5.SetItemChecked(16, _firstListStates(x, 16))
            CheckedList5.SetItemChecked(17, _firstListStates(x, 17))
            CheckedList5.SetItemChecked(18, _firstListStates(x, 18))
            ' Last item for kind 2. With x = 1, item 19 takes _firstListStates(1, 19), and item 20
            ' onward keep their current states.
            CheckedList5.SetItemChecked(19, _firstListStates(x, 19))
        End If
        ' Kind 12 copies 21 items, 0 to 20.
        If _profileKind = 12 Then
            ' Kind 12 copies 21 items here, one more than kind 2 and the same count as kind 7.
            CheckedList5.SetItemChecked(0, _firstListStates(x, 0))
            CheckedList5.SetItemChecked(1, _firstListStates(x, 1))
            CheckedList5.SetItemChecked(2, _firstListStates(x, 2))
            CheckedList5.SetItemChecked(3, _firstListStates(x, 3))
            CheckedList5.SetItemChecked(4, _firstListStates(x, 4))
            CheckedList5.SetItemChecked(5, _firstListStates(x, 5))
            CheckedList5.SetItemChecked(6, _firstListStates(x, 6))
            CheckedList5.SetItemChecked(7, _firstListStates(x, 7))
            CheckedList5.SetItemChecked(8, _firstListStates(x, 8))
            CheckedList5.SetItemChecked(9, _firstListStates(x, 9))
            CheckedList5.SetItemChecked(10, _firstListStates(x, 10))
            CheckedList5.SetItemChecked(11, _firstListStates(x, 11))
            CheckedList5.SetItemChecked(12, _firstListStates(x, 12))
            CheckedList5.SetItemChecked(13, _firstListStates(x, 13))
            CheckedList5.SetItemChecked(14, _firstListStates(x, 14))
            CheckedList5.SetItemChecked(15, _firstListStates(x, 15))
            CheckedList5.SetItemChecked(16, _firstListStates(x, 16))
            CheckedList5.SetItemChecked(17, _firstListStates(x, 17))
            CheckedList5.SetItemChecked(18, _firstListStates(x, 18))
            CheckedList5.SetItemChecked(19, _firstListStates(x, 19))
            ' Last item for kind 12. With x = 0, item 20 takes _firstListStates(0, 20).
            CheckedList5.SetItemChecked(20, _firstListStates(x, 20))
        End If
        ' Kind 9 copies 31 items, 0 to 30. With x = 2, CheckedList1 gets _checkedItems(2, 0) to
        ' (2, 16) and CheckedList5 gets _firstListStates(2, 0) to (2, 30).
        If _profileKind = 9 Then
            ' Kind 9 begins here. Only kind 19 copies more items into CheckedList5.
            CheckedList5.SetItemChecked(0, _firstListStates(x, 0))
            CheckedList5.SetItemChecked(1, _firstListStates(x, 1))
            CheckedList5.SetItemChecked(2, _firstListStates(x, 2))
            CheckedList5.SetItemChecked(3, _firstListStates(x, 3))
            CheckedList5.SetItemChecked(4, _firstListStates(x, 4))
            CheckedList5.SetItemChecked(5, _firstListStates(x, 5))
            CheckedList5.SetItemChecked(6, _firstListStates(x, 6))
            CheckedList5.SetItemChecked(7, _firstListStates(x, 7))
            CheckedList5.SetItemChecked(8, _firstListStates(x, 8))
            CheckedList5.SetItemChecked(9, _firstListStates(x, 9))
            CheckedList5.SetItemChecked(10, _firstListStates(x, 10))
            CheckedList5.SetItemChecked(11, _firstListStates(x, 11))
            CheckedList5.SetItemChecked(12, _firstListStates(x, 12))
            CheckedList5.SetItemChecked(13, _firstListStates(x, 13))
            CheckedList5.SetItemChecked(14, _firstListStates(x, 14))
            CheckedList5.SetItemChecked(15, _firstListStates(x, 15))
            CheckedList5.SetItemChecked(16, _firstListStates(x, 16))
            CheckedList5.SetItemChecked(17, _firstListStates(x, 17))
            ' Item 18 onward are beyond anything kind 9 copies into CheckedList1. These items
            ' exist only in the second list's range for this kind.
            CheckedList5.SetItemChecked(18, _firstListStates(x, 18))
            CheckedList5.SetItemChecked(19, _firstListStates(x, 19))
            CheckedList5.SetItemChecked(20, _firstListStates(x, 20))
            CheckedList5.SetItemChecked(21, _firstListStates(x, 21))
            CheckedList5.SetItemChecked(22, _firstListStates(x, 22))
            CheckedList5.SetItemChecked(23, _firstListStates(x, 23))
            CheckedList5.SetItemChecked(24, _firstListStates(x, 24))
            CheckedList5.SetItemChecked(25, _firstListStates(x, 25))
            CheckedList5.SetItemChecked(26, _firstListStates(x, 26))
            CheckedList5.SetItemChecked(27, _firstListStates(x, 27))
            CheckedList5.SetItemChecked(28, _firstListStates(x, 28))
            CheckedList5.SetItemChecked(29, _firstListStates(x, 29))
            ' Last item for kind 9. CheckedList5 needs at least 31 items, or this call throws
            ' after items 0 to 29 are set.
            CheckedList5.SetItemChecked(30, _firstListStates(x, 30))
        End If

        ' Kind 19 copies 32 items, 0 to 31, the widest range of either method. _firstListStates
        ' needs at least 32 columns when this kind is active.
        If _profileKind = 19 Then
            ' Kind 19 begins here. It is the only kind that sets item 31.
            CheckedList5.SetItemChecked(0, _firstListStates(x, 0))
            CheckedList5.SetItemChecked(1, _firstListStates(x, 1))
            CheckedList5.SetItemChecked(2, _firstListStates(x, 2))
            CheckedList5.SetItemChecked(3, _firstListStates(x, 3))
            CheckedList5.SetItemChecked(4, _firstListStates(x, 4))
            CheckedList5.SetItemChecked(5, _firstListStates(x, 5))
            CheckedList5.SetItemChecked(6, _firstListStates(x, 6))
            CheckedList5.SetItemChecked(7, _firstListStates(x, 7))
            CheckedList5.SetItemChecked(8, _firstListStates(x, 8))
            CheckedList5.SetItemChecked(9, _firstListStates(x, 9))
            CheckedList5.SetItemChecked(10, _firstListStates(x, 10))
            CheckedList5.SetItemChecked(11, _firstListStates(x, 11))
            CheckedList5.SetItemChecked(12, _firstListStates(x, 12))
            CheckedList5.SetItemChecked(13, _firstListStates(x, 13))
            CheckedList5.SetItemChecked(14, _firstListStates(x, 14))
            CheckedList5.SetItemChecked(15, _firstListStates(x, 15))
            CheckedList5.SetItemChecked(16, _firstListStates(x, 16))
            CheckedList5.SetItemChecked(17, _firstListStates(x, 17))
            CheckedList5.SetItemChecked(18, _firstListStates(x, 18))
            CheckedList5.SetItemChecked(19, _firstListStates(x, 19))
            CheckedList5.SetItemChecked(20, _firstListStates(x, 20))
            CheckedList5.SetItemChecked(21, _firstListStates(x, 21))
            CheckedList5.SetItemChecked(22, _firstListStates(x, 22))
            CheckedList5.SetItemChecked(23, _firstListStates(x, 23))
            CheckedList5.SetItemChecked(24, _firstListStates(x, 24))
            CheckedList5.SetItemChecked(25, _firstListStates(x, 25))
            CheckedList5.SetItemChecked(26, _firstListStates(x, 26))
            CheckedList5.SetItemChecked(27, _firstListStates(x, 27))
            CheckedList5.SetItemChecked(28, _firstListStates(x, 28))
            CheckedList5.SetItemChecked(29, _firstListStates(x, 29))
            CheckedList5.SetItemChecked(30, _firstListStates(x, 30))
            ' Item 31 is the highest index either method touches. With x = 1, it takes
            ' _firstListStates(1, 31).
            CheckedList5.SetItemChecked(31, _firstListStates(x, 31))
        End If
        ' Kind 5 copies 29 items, 0 to 28.
        If _profileKind = 5 Then
            ' Kind 5 begins here. It copies 29 items here against 22 into CheckedList1.
            CheckedList5.SetItemChecked(0, _firstListStates(x, 0))
            CheckedList5.SetItemChecked(1, _firstListStates(x, 1))
            CheckedList5.SetItemChecked(2, _firstListStates(x, 2))
            CheckedList5.SetItemChecked(3, _firstListStates(x, 3))
            CheckedList5.SetItemChecked(4, _firstListStates(x, 4))
            CheckedList5.SetItemChecked(5, _firstListStates(x, 5))
            CheckedList5.SetItemChecked(6, _firstListStates(x, 6))
            CheckedList5.SetItemChecked(7, _firstListStates(x, 7))
            CheckedList5.SetItemChecked(8, _firstListStates(x, 8))
            CheckedList5.SetItemChecked(9, _firstListStates(x, 9))
            CheckedList5.SetItemChecked(10, _firstListStates(x, 10))
            CheckedList5.SetItemChecked(11, _firstListStates(x, 11))
            CheckedList5.SetItemChecked(12, _firstListStates(x, 12))
            CheckedList5.SetItemChecked(13, _firstListStates(x, 13))
            CheckedList5.SetItemChecked(14, _firstListStates(x, 14))
            CheckedList5.SetItemChecked(15, _firstListStates(x, 15))
            CheckedList5.SetItemChecked(16, _firstListStates(x, 16))
            CheckedList5.SetItemChecked(17, _firstListStates(x, 17))
            CheckedList5.SetItemChecked(18, _firstListStates(x, 18))
            CheckedList5.SetItemChecked(19, _firstListStates(x, 19))
            CheckedList5.SetItemChecked(20, _firstListStates(x, 20))
            CheckedList5.SetItemChecked(21, _firstListStates(x, 21))
            CheckedList5.SetItemChecked(22, _firstListStates(x, 22))
            CheckedList5.SetItemChecked(23, _firstListStates(x, 23))
            CheckedList5.SetItemChecked(24, _firstListStates(x, 24))
            CheckedList5.SetItemChecked(25, _firstListStates(x, 25))
            CheckedList5.SetItemChecked(26, _firstListStates(x, 26))
            CheckedList5.SetItemChecked(27, _firstListStates(x, 27))
            ' Last item for kind 5. With x = 3, item 28 takes _firstListStates(3, 28).
            CheckedList5.SetItemChecked(28, _firstListStates(x, 28))
        End If
        ' Kind 7 copies 21 items, 0 to 20.
        If _profileKind = 7 Then
            ' Kind 7 copies 21 items here and 14 into CheckedList1.
            CheckedList5.SetItemChecked(0, _firstListStates(x, 0))
            CheckedList5.SetItemChecked(1, _firstListStates(x, 1))
            CheckedList5.SetItemChecked(2, _firstListStates(x, 2))
            CheckedList5.SetItemChecked(3, _firstListStates(x, 3))
            CheckedList5.SetItemChecked(4, _firstListStates(x, 4))
            CheckedList5.SetItemChecked(5, _firstListStates(x, 5))
            CheckedList5.SetItemChecked(6, _firstListStates(x, 6))
            CheckedList5.SetItemChecked(7, _firstListStates(x, 7))
            CheckedList5.SetItemChecked(8, _firstListStates(x, 8))
            CheckedList5.SetItemChecked(9, _firstListStates(x, 9))
            CheckedList5.SetItemChecked(10, _firstListStates(x, 10))
            CheckedList5.SetItemChecked(11, _firstListStates(x, 11))
            CheckedList5.SetItemChecked(12, _firstListStates(x, 12))
            CheckedList5.SetItemChecked(13, _firstListStates(x, 13))
            CheckedList5.SetItemChecked(14, _firstListStates(x, 14))
            CheckedList5.SetItemChecked(15, _firstListStates(x, 15))
            CheckedList5.SetItemChecked(16, _firstListStates(x, 16))
            CheckedList5.SetItemChecked(17, _firstListStates(x, 17))
            CheckedList5.SetItemChecked(18, _firstListStates(x, 18))
            CheckedList5.SetItemChecked(19, _firstListStates(x, 19))
            ' Last item for kind 7. With x = 0, item 20 takes _firstListStates(0, 20).
            CheckedList5.SetItemChecked(20, _firstListStates(x, 20))
        End If
        ' Kind 8 copies 24 items, 0 to 23.
        If _profileKind = 8 Then
            ' Kind 8 begins here, copying 24 items.
            CheckedList5.SetItemChecked(0, _firstListStates(x, 0))
            CheckedList5.SetItemChecked(1, _firstListStates(x, 1))
            CheckedList5.SetItemChecked(2, _firstListStates(x, 2))
            CheckedList5.SetItemChecked(3, _firstListStates(x, 3))
            CheckedList5.SetItemChecked(4, _firstListStates(x, 4))
            CheckedList5.SetItemChecked(5, _firstListStates(x, 5))
            CheckedList5.SetItemChecked(6, _firstListStates(x, 6))
            CheckedList5.SetItemChecked(7, _firstListStates(x, 7))
            CheckedList5.SetItemChecked(8, _firstListStates(x, 8))
            CheckedList5.SetItemChecked(9, _firstListStates(x, 9))
            CheckedList5.SetItemChecked(10, _firstListStates(x, 10))
            CheckedList5.SetItemChecked(11, _firstListStates(x, 11))
            CheckedList5.SetItemChecked(12, _firstListStates(x, 12))
            CheckedList5.SetItemChecked(13, _firstListStates(x, 13))
            CheckedList5.SetItemChecked(14, _firstListStates(x, 14))
            CheckedList5.SetItemChecked(15, _firstListStates(x, 15))
            CheckedList5.SetItemChecked(16, _firstListStates(x, 16))
            CheckedList5.SetItemChecked(17, _firstListStates(x, 17))
            CheckedList5.SetItemChecked(18, _firstListStates(x, 18))
            CheckedList5.SetItemChecked(19, _firstListStates(x, 19))
            CheckedList5.SetItemChecked(20, _firstListStates(x, 20))
            CheckedList5.SetItemChecked(21, _firstListStates(x, 21))
            CheckedList5.SetItemChecked(22, _firstListStates(x, 22))
            ' Last item for kind 8. With x = 2, item 23 takes _firstListStates(2, 23).
            CheckedList5.SetItemChecked(23, _firstListStates(x, 23))
        End If

        ' Kind 6 copies 8 items, 0 to 7, the fewest of any kind here. Any items from 8 on in
        ' CheckedList5 keep their current state.
        If _profileKind = 6 Then
            ' Kind 6 begins here. Its 8 items are the only case where a kind copies fewer into
            ' CheckedList5 than into CheckedList1, which gets 11.
            CheckedList5.SetItemChecked(0, _firstListStates(x, 0))
            CheckedList5.SetItemChecked(1, _firstListStates(x, 1))
            CheckedList5.SetItemChecked(2, _firstListStates(x, 2))
            CheckedList5.SetItemChecked(3, _firstListStates(x, 3))
            CheckedList5.SetItemChecked(4, _firstListStates(x, 4))
            CheckedList5.SetItemChecked(5, _firstListStates(x, 5))
            CheckedList5.SetItemChecked(6, _firstListStates(x, 6))
            ' Last item for kind 6. With x = 0, item 7 takes _firstListStates(0, 7), and the
            ' method then returns.
            CheckedList5.SetItemChecked(7, _firstListStates(x, 7))
        End If

    End Sub

End Class
