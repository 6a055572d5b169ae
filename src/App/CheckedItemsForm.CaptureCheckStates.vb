Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Copies the ticked state of the first entries of CheckedList7 into row x of _checkStates. x
    ''' must be a valid first index. Columns past the count for the current profile are never
    ''' written, so they keep whatever the row held before.
    ''' </summary>
    Private Sub CaptureCheckStates(x As Integer)
        ' Profile 6 saves nothing, so row x keeps its previous values in every column.
        If _profileKind <> 6 Then
            ' Profile 8 copies entries 0 to 34, 35 in all. CheckedList7 needs at least 35 items,
            ' because GetItemChecked throws ArgumentOutOfRangeException for an index past its last
            ' item.
            If _profileKind = 8 Then
                ' Column j of row x takes the state of item j, index for index, in ascending
                ' order. GetItemChecked returns True for an item whose CheckState is Checked or
                ' Indeterminate, so a half-ticked entry is stored the same as a fully ticked one.
                _checkStates(x, 0) = CheckedList7.GetItemChecked(0)
                _checkStates(x, 1) = CheckedList7.GetItemChecked(1)
                _checkStates(x, 2) = CheckedList7.GetItemChecked(2)
                _checkStates(x, 3) = CheckedList7.GetItemChecked(3)
                _checkStates(x, 4) = CheckedList7.GetItemChecked(4)
                _checkStates(x, 5) = CheckedList7.GetItemChecked(5)
                _checkStates(x, 6) = CheckedList7.GetItemChecked(6)
                _checkStates(x, 7) = CheckedList7.GetItemChecked(7)
                _checkStates(x, 8) = CheckedList7.GetItemChecked(8)
                _checkStates(x, 9) = CheckedList7.GetItemChecked(9)
                _checkStates(x, 10) = CheckedList7.GetItemChecked(10)
                _checkStates(x, 11) = CheckedList7.GetItemChecked(11)
                _checkStates(x, 12) = CheckedList7.GetItemChecked(12)
                _checkStates(x, 13) = CheckedList7.GetItemChecked(13)
                _checkStates(x, 14) = CheckedList7.GetItemChecked(14)
                _checkStates(x, 15) = CheckedList7.GetItemChecked(15)
                _checkStates(x, 16) = CheckedList7.GetItemChecked(16)
                _checkStates(x, 17) = CheckedList7.GetItemChecked(17)
                _checkStates(x, 18) = CheckedList7.GetItemChecked(18)
                _checkStates(x, 19) = CheckedList7.GetItemChecked(19)
                _checkStates(x, 20) = CheckedList7.GetItemChecked(20)
                _checkStates(x, 21) = CheckedList7.GetItemChecked(21)
                _checkStates(x, 22) = CheckedList7.GetItemChecked(22)
                _checkStates(x, 23) = CheckedList7.GetItemChecked(23)
                _checkStates(x, 24) = CheckedList7.GetItemChecked(24)
                _checkStates(x, 25) = CheckedList7.GetItemChecked(25)
                _checkStates(x, 26) = CheckedList7.GetItemChecked(26)
                _checkStates(x, 27) = CheckedList7.GetItemChecked(27)
                _checkStates(x, 28) = CheckedList7.GetItemChecked(28)
                _checkStates(x, 29) = CheckedList7.GetItemChecked(29)
                _checkStates(x, 30) = CheckedList7.GetItemChecked(30)
                _checkStates(x, 31) = CheckedList7.GetItemChecked(31)
                _checkStates(x, 32) = CheckedList7.GetItemChecked(32)
                _checkStates(x, 33) = CheckedList7.GetItemChecked(33)
                ' Column 34 is the last one this profile writes. Columns 35 to 39 of row x keep
                ' what an earlier capture left there; for example, a row captured under profile 12
                ' and then under profile 8 still holds the profile 12 states in columns 35 to 39.
                _checkStates(x, 34) = CheckedList7.GetItemChecked(34)
            End If
            ' Profile 12 copies entries 0 to 39, 40 in all, the widest row. The list needs at
            ' least 40 items.
            If _profileKind = 12 Then
                ' Here the second dimension of _checkStates needs an upper bound of at least 39.
                ' With a narrower array, the assignment to the first missing column throws
                ' IndexOutOfRangeException after the columns before it have already been written.
                _checkStates(x, 0) = CheckedList7.GetItemChecked(0)
                _checkStates(x, 1) = CheckedList7.GetItemChecked(1)
                _checkStates(x, 2) = CheckedList7.GetItemChecked(2)
                _checkStates(x, 3) = CheckedList7.GetItemChecked(3)
                _checkStates(x, 4) = CheckedList7.GetItemChecked(4)
                _checkStates(x, 5) = CheckedList7.GetItemChecked(5)
                _checkStates(x, 6) = CheckedList7.GetItemChecked(6)
                _checkStates(x, 7) = CheckedList7.GetItemChecked(7)
                _checkStates(x, 8) = CheckedList7.GetItemChecked(8)
                _checkStates(x, 9) = CheckedList7.GetItemChecked(9)
                _checkStates(x, 10) = CheckedList7.GetItemChecked(10)
                _checkStates(x, 11) = CheckedList7.GetItemChecked(11)
                _checkStates(x, 12) = CheckedList7.GetItemChecked(12)
                _checkStates(x, 13) = CheckedList7.GetItemChecked(13)
                _checkStates(x, 14) = CheckedList7.GetItemChecked(14)
                _checkStates(x, 15) = CheckedList7.GetItemChecked(15)
                _checkStates(x, 16) = CheckedList7.GetItemChecked(16)
                _checkStates(x, 17) = CheckedList7.GetItemChecked(17)
                _checkStates(x, 18) = CheckedList7.GetItemChecked(18)
                _checkStates(x, 19) = CheckedList7.GetItemChecked(19)
                ' Each line reads the list at call time, so the row reflects the ticks as they
                ' stand now. Inside an ItemCheck handler, the item being clicked still reports its
                ' previous state, because that event fires before the new value is applied.
                _checkStates(x, 20) = CheckedList7.GetItemChecked(20)
                _checkStates(x, 21) = CheckedList7.GetItemChecked(21)
                _checkStates(x, 22) = CheckedList7.GetItemChecked(22)
                _checkStates(x, 23) = CheckedList7.GetItemChecked(23)
                _checkStates(x, 24) = CheckedList7.GetItemChecked(24)
                _checkStates(x, 25) = CheckedList7.GetItemChecked(25)
                _checkStates(x, 26) = CheckedList7.GetItemChecked(26)
                _checkStates(x, 27) = CheckedList7.GetItemChecked(27)
                _checkStates(x, 28) = CheckedList7.GetItemChecked(28)
                _checkStates(x, 29) = CheckedList7.GetItemChecked(29)
                _checkStates(x, 30) = CheckedList7.GetItemChecked(30)
                _checkStates(x, 31) = CheckedList7.GetItemChecked(31)
                _checkStates(x, 32) = CheckedList7.GetItemChecked(32)
                _checkStates(x, 33) = CheckedList7.GetItemChecked(33)
                _checkStates(x, 34) = CheckedList7.GetItemChecked(34)
                ' Columns 35 to 39 are written only under this profile. If the list holds 36
                ' items, columns 0 to 35 take new values, GetItemChecked(36) throws, and columns
                ' 36 to 39 keep their old ones, leaving the row half updated.
                _checkStates(x, 35) = CheckedList7.GetItemChecked(35)
                _checkStates(x, 36) = CheckedList7.GetItemChecked(36)
                _checkStates(x, 37) = CheckedList7.GetItemChecked(37)
                _checkStates(x, 38) = CheckedList7.GetItemChecked(38)
                _checkStates(x, 39) = CheckedList7.GetItemChecked(39)
            End If
            ' Any other profile copies entries 0 to 37, 38 in all. This includes a profile never
            ' assigned, since an Integer field starts at 0. The three blocks exclude each other,
            ' so exactly one runs whenever the profile is not 6.
            If _profileKind <> 8 AndAlso _profileKind <> 12 Then
                ' This block fills columns 0 to 37, so the array needs at least 38 columns and the
                ' list at least 38 items. Because the guard compares against 8 and 12 only, a
                ' profile such as 7 or 13 lands here as well as 0.
                _checkStates(x, 0) = CheckedList7.GetItemChecked(0)
                _checkStates(x, 1) = CheckedList7.GetItemChecked(1)
                _checkStates(x, 2) = CheckedList7.GetItemChecked(2)
                _checkStates(x, 3) = CheckedList7.GetItemChecked(3)
                _checkStates(x, 4) = CheckedList7.GetItemChecked(4)
                _checkStates(x, 5) = CheckedList7.GetItemChecked(5)
                _checkStates(x, 6) = CheckedList7.GetItemChecked(6)
                _checkStates(x, 7) = CheckedList7.GetItemChecked(7)
                _checkStates(x, 8) = CheckedList7.GetItemChecked(8)
                _checkStates(x, 9) = CheckedList7.GetItemChecked(9)
                _checkStates(x, 10) = CheckedList7.GetItemChecked(10)
                _checkStates(x, 11) = CheckedList7.GetItemChecked(11)
                _checkStates(x, 12) = CheckedList7.GetItemChecked(12)
                _checkStates(x, 13) = CheckedList7.GetItemChecked(13)
                _checkStates(x, 14) = CheckedList7.GetItemChecked(14)
                _checkStates(x, 15) = CheckedList7.GetItemChecked(15)
                _checkStates(x, 16) = CheckedList7.GetItemChecked(16)
                _checkStates(x, 17) = CheckedList7.GetItemChecked(17)
                _checkStates(x, 18) = CheckedList7.GetItemChecked(18)
                ' Columns 0 to 34 are written by every profile except 6. After a capture that
                ' completes, they match the list whichever of the three blocks ran, so only the
                ' higher columns depend on the profile.
                _checkStates(x, 19) = CheckedList7.GetItemChecked(19)
                _checkStates(x, 20) = CheckedList7.GetItemChecked(20)
                _checkStates(x, 21) = CheckedList7.GetItemChecked(21)
                _checkStates(x, 22) = CheckedList7.GetItemChecked(22)
                _checkStates(x, 23) = CheckedList7.GetItemChecked(23)
                _checkStates(x, 24) = CheckedList7.GetItemChecked(24)
                _checkStates(x, 25) = CheckedList7.GetItemChecked(25)
                _checkStates(x, 26) = CheckedList7.GetItemChecked(26)
                _checkStates(x, 27) = CheckedList7.GetItemChecked(27)
                _checkStates(x, 28) = CheckedList7.GetItemChecked(28)
                _checkStates(x, 29) = CheckedList7.GetItemChecked(29)
                _checkStates(x, 30) = CheckedList7.GetItemChecked(30)
                _checkStates(x, 31) = CheckedList7.GetItemChecked(31)
                _checkStates(x, 32) = CheckedList7.GetItemChecked(32)
                _checkStates(x, 33) = CheckedList7.GetItemChecked(33)
                _checkStates(x, 34) = CheckedList7.GetItemChecked(34)
                ' Columns 35 to 37 are written here and under profile 12, but not under profile 8.
                ' For example, if row 2 is captured under profile 0 and then again under profile
                ' 8, columns 35 to 37 of row 2 still show the profile 0 ticks.
                _checkStates(x, 35) = CheckedList7.GetItemChecked(35)
                _checkStates(x, 36) = CheckedList7.GetItemChecked(36)
                ' After this line, columns 38 and 39 of row x are untouched. They hold whatever
                ' was last stored there, and the profile 12 block is the only part of this method
                ' that writes them.
                _checkStates(x, 37) = CheckedList7.GetItemChecked(37)
            End If
        End If
    End Sub

End Class
