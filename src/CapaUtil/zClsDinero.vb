''' <summary>
''' Holds an amount of money split by VAT rate, with one zClsDineroUnitario per distinct Iva
''' percentage in Desglose and zNumIvas counting the filled entries. Adding a unit merges it into
''' the entry with the same Iva, or appends a new one. Adding a plain decimal spreads it over the
''' entries in proportion to their current Valor, then puts the rounding remainder on the largest
''' entry. The totals sum the entries, and every operator works on a copy from Copiar, so its
''' operands are not modified.
''' </summary>
Public Class zClsDinero

    ''' <summary>
    ''' Number of filled entries in Desglose; every loop bounds on this, and the code here keeps it
    ''' equal to Desglose.Length, or 0 when Desglose is Nothing.
    ''' </summary>
    Private zNumIvas As Integer

    ''' <summary>
    ''' Rounding mode given to every entry created here and used to round the target total when
    ''' spreading a decimal.
    ''' </summary>
    Private Tr As zDecimales.TipoRedondeo
    Public Desglose() As zClsDineroUnitario


    ''' <summary>
    ''' Desglose stays Nothing, so every total returns 0 until something is added.
    ''' </summary>
    Public Sub New(Optional zTr As zDecimales.TipoRedondeo = zDecimales.TipoRedondeo.VentasParaTotal)
        Me.Tr = zTr
    End Sub

    ''' <summary>
    ''' The entry gets VAT code 0; the overload below takes an explicit code.
    ''' </summary>
    Public Sub New(Precio As [Decimal], Iva As [Decimal], IvaIncluido As Boolean, Optional zTr As zDecimales.TipoRedondeo = zDecimales.TipoRedondeo.VentasParaTotal, Optional RecargoEquiv As [Decimal] = 0)
        Me.Tr = zTr
        SumarDinero(New zClsDineroUnitario(Precio, 0, Iva, IvaIncluido, Tr, RecargoEquiv))

    End Sub

    Public Sub New(Precio As [Decimal], CodIva As [Decimal], Iva As [Decimal], IvaIncluido As Boolean, Optional zTr As zDecimales.TipoRedondeo = zDecimales.TipoRedondeo.VentasParaTotal, Optional RecargoEquiv As [Decimal] = 0)

        Me.Tr = zTr
        SumarDinero(New zClsDineroUnitario(Precio, CodIva, Iva, IvaIncluido, Tr, RecargoEquiv))

    End Sub

    Public ReadOnly Property NumeroIvas() As Integer
        Get
            Return zNumIvas
        End Get
    End Property

    ''' <summary>
    ''' Discards every existing entry and leaves exactly one, built with VAT code 0 and this
    ''' object's rounding mode.
    ''' </summary>
    Public Sub Asignar(Precio As [Decimal], Iva As [Decimal], IvaIncluido As Boolean, Optional RecargoEquiv As [Decimal] = 0)

        BorrarTodo()
        ReDim Desglose(0)

        Desglose(0) = New zClsDineroUnitario(Precio, 0, Iva, IvaIncluido, Tr, RecargoEquiv)

        zNumIvas = 1

    End Sub

    Public Sub Asignar(Precio As [Decimal], CodIva As [Decimal], Iva As [Decimal], IvaIncluido As Boolean, Optional RecargoEquiv As [Decimal] = 0)

        BorrarTodo()
        ReDim Desglose(0)

        Desglose(0) = New zClsDineroUnitario(Precio, CodIva, Iva, IvaIncluido, Tr, RecargoEquiv)

        zNumIvas = 1

    End Sub


    Public Sub BorrarTodo()

        Desglose = Nothing
        Me.zNumIvas = 0

    End Sub

    ''' <summary>
    ''' Negates the stored amounts of each entry; it does nothing when there are no entries.
    ''' </summary>
    Public Sub CambioSigno()

        For i As Integer = 0 To Me.zNumIvas - 1

            Desglose(i).CambioSigno()

        Next

    End Sub

    ''' <summary>
    ''' Each entry's Valor is its VAT-inclusive amount when that entry has IvaIncluido set, and its
    ''' base otherwise, so with mixed entries this total mixes both kinds of amount.
    ''' </summary>
    Public Overloads Function Valor() As [Decimal]

        Dim i As Integer, suma As [Decimal]

        For i = 0 To Me.zNumIvas - 1

            suma += Desglose(i).Valor

        Next

        Return suma

    End Function

    Public Overloads Function ValorBase() As [Decimal]

        Dim i As Integer, suma As [Decimal]

        For i = 0 To Me.zNumIvas - 1

            suma += Desglose(i).ValorBase

        Next

        Return suma

    End Function

    Public Overloads Function ValorConIva() As [Decimal]

        Dim i As Integer, suma As [Decimal]

        For i = 0 To Me.zNumIvas - 1

            suma += Desglose(i).ValorConIva

        Next

        Return suma

    End Function

    Public Overloads Function ValorConIva_y_RE() As [Decimal]

        Dim i As Integer, suma As [Decimal]

        For i = 0 To Me.zNumIvas - 1

            suma += Desglose(i).ValorConIva_y_RE

        Next

        Return suma

    End Function

    Public Overloads Function ValorIva() As [Decimal]

        Dim i As Integer, suma As [Decimal]

        For i = 0 To Me.zNumIvas - 1

            suma += Desglose(i).ValorIva

        Next

        Return suma

    End Function

    Public Overloads Function ValorRE() As [Decimal]

        Dim i As Integer, suma As [Decimal]

        For i = 0 To Me.zNumIvas - 1

            suma += Desglose(i).ValorRE

        Next

        Return suma

    End Function

    ''' <summary>
    ''' OrdenarPor is a shared field on zClsDineroUnitario, so the chosen criterion also applies to
    ''' any later sort of those objects made elsewhere.
    ''' </summary>
    Public Sub OrdenarPorIva()

        zClsDineroUnitario.OrdenarPor = 0

        If Desglose IsNot Nothing Then
            Array.Sort(Desglose)
        End If

    End Sub

    Public Sub OrdenarPorTotalConIva()

        zClsDineroUnitario.OrdenarPor = 1

        If Desglose IsNot Nothing Then
            Array.Sort(Desglose)
        End If

    End Sub

    ''' <summary>
    ''' Each entry is re-added through SumarDinero, which creates new unit objects, so changing the
    ''' copy never touches this instance; the amounts pass through the unit setters again and are
    ''' rounded again.
    ''' </summary>
    Public Function Copiar() As zClsDinero

        Dim copia As New zClsDinero(Me.Tr)

        For i As Integer = 0 To Me.zNumIvas - 1

            copia.SumarDinero(Desglose(i))

        Next

        Return copia

    End Function

    Public Overrides Function ToString() As String
        Dim S As String

        S = ""

        For i As Integer = 0 To Me.zNumIvas - 1

            S = S & "--- " & i & " ---" & vbCrLf
            S = S & Desglose(i).ToString() & vbCrLf

        Next

        S = S & "--- TOTALES ---" & vbCrLf
        S = S & "TotalBases: " & Me.ValorBase() & vbCrLf
        S = S & "TotalIva: " & Me.ValorIva() & vbCrLf
        S = S & "TotalConIva: " & Me.ValorConIva() & vbCrLf

        Return S

    End Function

    ''' <summary>
    ''' Adds each entry of p in turn; p itself is left unchanged.
    ''' </summary>
    Public Sub SumarDinero(p As zClsDinero)

        For i As Integer = 0 To p.NumeroIvas - 1

            SumarDinero(p.Desglose(i))

        Next

    End Sub

    ''' <summary>
    ''' Entries are matched on the Iva percentage only, so a unit with the same rate but a different
    ''' CodigoIva or RecargoEquiv is merged into the existing entry, which keeps its own code,
    ''' surcharge and IvaIncluido.
    ''' </summary>
    Public Sub SumarDinero(p As zClsDineroUnitario)

        'Si es el primero hay que iniciar desglose
        If Desglose Is Nothing Then
            ReDim Desglose(0)
            ' The new entry starts at 0 and takes p's rate, so the search below finds it at index
            ' 0 and the amount is added to it there.
            Desglose(0) = New zClsDineroUnitario(0, p.CodigoIva, p.Iva, p.IvaIncluido, Tr, p.RecargoEquiv)
            zNumIvas = 1
        End If

        Dim i As Integer
        'index de desglose del iva ya sumado
        Dim k As Integer = -1
        For i = 0 To zNumIvas - 1

            If p.Iva = Desglose(i).Iva Then
                k = i
                Exit For
            End If

        Next

        ' ReDim Preserve grows the array by exactly one slot, which keeps Desglose.Length equal to
        ' zNumIvas.
        If k = -1 Then
            'No existe un desglose del IVA
            ReDim Preserve Desglose(zNumIvas)
            k = zNumIvas
            Desglose(k) = New zClsDineroUnitario(0, p.CodigoIva, p.Iva, p.IvaIncluido, Tr, p.RecargoEquiv)
            zNumIvas += 1
        End If


        'Suma los precios, teniendo en cuenta si la linea lleva el iva incluido
        If p.IvaIncluido = True Then
            ' Example at 21% with the entry holding base 100 (121 with VAT): adding an
            ' IVA-inclusive 12.10 makes ValorConIva 133.10, and the setter recomputes the base as
            ' 110.
            Me.Desglose(k).ValorConIva += p.ValorConIva
        Else
            Me.Desglose(k).ValorBase += p.ValorBase
        End If


    End Sub

    'Reparte el importe proporcionalmente entre los desgloses
    Public Sub SumarDinero(p As [Decimal])

        ' Example with entries of Valor 1, 1 and 1, p = 1 and rounding to two decimals: each entry
        ' gets 1.33, the sum is 3.99 against a target of 4.00, so the first entry becomes 1.34.
        Dim i As Integer
        Dim SumaDeGrupo As [Decimal]
        Dim SumaTotal As [Decimal]
        Dim SumaVerdad As [Decimal]
        ' Built from all-ones bits with the sign set, this is the most negative Decimal, so the
        ' first entry always becomes the initial maximum.
        Dim PMax As [Decimal] = New [Decimal](-1, -1, -1, True, 0)
        Dim P_iMax As Integer
        Dim Prop As [Decimal]

        'Si es el primero hay que iniciar desglose
        If Desglose Is Nothing Then
            ReDim Desglose(0)
            ' On an empty object the whole amount lands in one entry at 0% VAT with VAT not
            ' included, so it is stored as base.
            Desglose(0) = New zClsDineroUnitario(0, 0, 0, False, Tr, 0)
            zNumIvas = 1
        End If

        SumaTotal = Me.Valor()
        ' The target total is rounded once with Tr; the per-entry roundings below are corrected
        ' against it.
        SumaVerdad = zDecimales.FPrecioIndex(SumaTotal + p, Tr)
        For i = 0 To Me.zNumIvas - 1

            ' The comparison is strict, so when two entries tie for the largest Valor the earlier
            ' one receives the correction.
            If Desglose(i).Valor > PMax Then
                P_iMax = i
                PMax = Desglose(i).Valor
            End If

            If SumaTotal <> 0 Then
                Prop = Desglose(i).Valor / SumaTotal
            Else
                ' When the current total is zero the amount is split evenly, for example 1/3 for
                ' each of three entries.
                Prop = 1D / Me.zNumIvas
            End If

            ' The Valor setter writes the VAT-inclusive amount or the base depending on the
            ' entry's IvaIncluido, and recomputes the other two amounts.
            Desglose(i).Valor += p * Prop
            Desglose(i).Valor = zDecimales.FPrecioIndex(Desglose(i).Valor, Tr)
            SumaDeGrupo += Desglose(i).Valor

        Next

        If SumaDeGrupo <> SumaVerdad Then

            ' Subtracting the difference makes the group sum equal to the target, provided the
            ' corrected value survives the second rounding unchanged.
            Desglose(P_iMax).Valor -= (SumaDeGrupo - SumaVerdad)
            Desglose(P_iMax).Valor = zDecimales.FPrecioIndex(Desglose(P_iMax).Valor, Tr)

        End If

    End Sub

    Public Sub RestarDinero(p As zClsDinero)

        For i As Integer = 0 To p.NumeroIvas - 1

            RestarDinero(p.Desglose(i))

        Next

    End Sub

    ''' <summary>
    ''' Mirrors the unit overload of SumarDinero; a rate that is not present yet gets a new zero
    ''' entry, which then goes negative.
    ''' </summary>
    Public Sub RestarDinero(p As zClsDineroUnitario)

        'Si es el primero hay que iniciar desglose
        If Desglose Is Nothing Then
            ReDim Desglose(0)
            Desglose(0) = New zClsDineroUnitario(0, p.CodigoIva, p.Iva, p.IvaIncluido, Tr, p.RecargoEquiv)
            zNumIvas = 1
        End If

        Dim i As Integer
        'index de desglose del iva ya sumado
        Dim k As Integer = -1
        For i = 0 To zNumIvas - 1

            If p.Iva = Desglose(i).Iva Then
                k = i
                Exit For
            End If

        Next

        If k = -1 Then
            'No existe un desglose del IVA
            ReDim Preserve Desglose(zNumIvas)
            k = zNumIvas
            Desglose(k) = New zClsDineroUnitario(0, p.CodigoIva, p.Iva, p.IvaIncluido, Tr, p.RecargoEquiv)
            zNumIvas += 1
        End If


        'Resta los precios, teniendo en cuenta si la linea lleva el iva incluido
        If p.IvaIncluido = True Then
            Me.Desglose(k).ValorConIva -= p.ValorConIva
        Else
            Me.Desglose(k).ValorBase -= p.ValorBase
        End If


    End Sub

    ''' <summary>
    ''' Spread proportionally exactly like an addition of -p.
    ''' </summary>
    Public Sub RestarDinero(p As [Decimal])

        SumarDinero(-p)

    End Sub

    ''' <summary>
    ''' Multiplication is done by adding Valor * (p - 1); for example, a Valor of 50 with p = 3 adds
    ''' 100, spread over the entries, giving 150. With no entries nothing changes.
    ''' </summary>
    Public Sub MultiplicarDinero(p As [Decimal])

        Dim P_Sumar As [Decimal]

        If Desglose Is Nothing = False Then

            P_Sumar = Me.Valor() * (p - 1)
            SumarDinero(P_Sumar)

        End If

    End Sub

    ''' <summary>
    ''' Adds Valor * (1/p - 1); for example, a Valor of 100 with p = 4 adds -75, leaving 25. A p of
    ''' 0 throws DivideByZeroException from the Decimal division.
    ''' </summary>
    Public Sub DividirDinero(p As [Decimal])

        Dim P_Sumar As [Decimal]

        If Desglose Is Nothing = False Then

            P_Sumar = Me.Valor() * ((1D / p) - 1)
            SumarDinero(P_Sumar)

        End If

    End Sub


    ''' <summary>
    ''' The sum is built on a copy of p1, so neither operand is modified.
    ''' </summary>
    Public Shared Operator +(p1 As zClsDinero, p2 As zClsDinero) As zClsDinero

        Dim Pnew As zClsDinero

        Pnew = p1.Copiar
        Pnew.SumarDinero(p2)

        Return Pnew

    End Operator

    Public Shared Operator +(p1 As zClsDinero, p2 As [Decimal]) As zClsDinero

        Dim Pnew As zClsDinero

        Pnew = p1.Copiar
        Pnew.SumarDinero(p2)

        Return Pnew

    End Operator

    Public Shared Operator +(p1 As [Decimal], p2 As zClsDinero) As zClsDinero

        Dim Pnew As zClsDinero

        Pnew = p2.Copiar
        Pnew.SumarDinero(p1)

        Return Pnew

    End Operator

    Public Shared Operator -(p1 As zClsDinero, p2 As zClsDinero) As zClsDinero

        Dim Pnew As zClsDinero

        Pnew = p1.Copiar
        Pnew.SumarDinero(-p2)

        Return Pnew

    End Operator

    Public Shared Operator -(p1 As zClsDinero, p2 As [Decimal]) As zClsDinero

        Dim Pnew As zClsDinero

        Pnew = p1.Copiar
        Pnew.SumarDinero(-p2)

        Return Pnew

    End Operator

    ''' <summary>
    ''' The copy of p2 is negated before p1 is spread over its entries, giving p1 - p2.
    ''' </summary>
    Public Shared Operator -(p1 As [Decimal], p2 As zClsDinero) As zClsDinero

        Dim Pnew As zClsDinero

        Pnew = p2.Copiar
        Pnew.CambioSigno()
        Pnew.SumarDinero(p1)

        Return Pnew

    End Operator

    Public Shared Operator *(p1 As zClsDinero, p2 As [Decimal]) As zClsDinero

        Dim Pnew As zClsDinero

        Pnew = p1.Copiar
        Pnew.MultiplicarDinero(p2)

        Return Pnew

    End Operator

    Public Shared Operator /(p1 As zClsDinero, p2 As [Decimal]) As zClsDinero

        Dim Pnew As zClsDinero

        Pnew = p1.Copiar
        Pnew.DividirDinero(p2)

        Return Pnew

    End Operator


    Public Shared Operator -(p1 As zClsDinero) As zClsDinero

        Dim Pnew As zClsDinero

        Pnew = p1.Copiar
        Pnew.CambioSigno()

        Return Pnew

    End Operator

End Class
