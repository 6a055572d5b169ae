''' <summary>
''' Assembly-internal enum whose every member is named Value followed by its own number, from Value0
''' to Value67, so a name says nothing beyond its value. Casting any Integer to CodeKind succeeds
''' even for an absent number; use [Enum].IsDefined to test whether a value is a member.
''' </summary>
Friend Enum CodeKind

    ''' <summary>
    ''' Values are not contiguous: 2, 3, 10, 12, 14, 33, 43, 46, 47, 54 to 57, 64 and 65 are absent.
    ''' Do not loop over a numeric range.
    ''' </summary>
    Value0 = 0
    Value1 = 1
    Value4 = 4
    Value5 = 5
    Value6 = 6
    Value7 = 7
    Value8 = 8
    Value9 = 9
    Value11 = 11
    Value13 = 13
    Value15 = 15
    Value16 = 16
    Value17 = 17
    Value18 = 18
    Value19 = 19
    Value20 = 20
    Value21 = 21
    Value22 = 22
    Value23 = 23
    Value24 = 24
    Value25 = 25
    Value26 = 26
    Value27 = 27
    Value28 = 28
    Value29 = 29
    Value30 = 30
    Value31 = 31
    Value32 = 32
    Value34 = 34
    Value35 = 35
    Value36 = 36
    Value37 = 37
    Value38 = 38
    Value39 = 39
    Value40 = 40
    Value41 = 41
    Value42 = 42
    Value44 = 44
    Value45 = 45
    Value48 = 48
    Value49 = 49
    Value50 = 50
    Value51 = 51
    Value52 = 52
    Value53 = 53
    Value58 = 58
    Value59 = 59
    Value60 = 60
    Value61 = 61
    Value62 = 62
    Value63 = 63
    Value66 = 66
    Value67 = 67


End Enum
