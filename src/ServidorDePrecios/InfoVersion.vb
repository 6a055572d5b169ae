' The program's version (its version file is not among the files): the data version the
' database names end in, the suite's current one as the other programs' InfoVersion give it.
Friend Class InfoVersion
    Friend Shared v As Integer = 39
End Class
