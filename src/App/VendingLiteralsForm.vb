' Adds one private field of type CapaUtil.zClsFoco to this partial form class.
Partial Class VendingLiteralsForm

    Private FocusHelper As CapaUtil.zClsFoco

End Class
