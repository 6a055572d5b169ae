''' <summary>
''' Keeps one price at one VAT rate, storing the base, VAT-inclusive and equivalence surcharge
''' amounts together so that each setter recomputes the other two. zIva holds the multiplier 1 +
''' rate/100 and zRE0 holds surcharge/100. IvaIncluido decides whether Valor reads and writes the
''' VAT-inclusive amount or the base. The base is rounded with TrCalculos, while the VAT-inclusive
''' and surcharge amounts use Tr. Sorting compares by rate or by VAT-inclusive total according to
''' the shared OrdenarPor.
''' </summary>
Public Class zClsDineroUnitario
    Implements IComparable

    Private zIvaIncluido As Boolean
    Private zPrecioBase As [Decimal]
    Private zPrecioConIva As [Decimal]
    Private zCodIva As [Decimal]
    ''' <summary>
    ''' A multiplier, not a percentage: 21% is stored as 1.21, and the Iva property converts it
    ''' back.
    ''' </summary>
    Private zIva As [Decimal]
    Private zPrecioDelRE As [Decimal]
    Private zRE0 As [Decimal]

    Private Tr As zDecimales.TipoRedondeo
    Private TrCalculos As zDecimales.TipoRedondeo = zDecimales.TipoRedondeo.CalculoPreciso
    ''' <summary>
    ''' 0 sorts by Iva and 1 by ValorConIva; any other value makes all items compare equal.
    ''' </summary>
    Public Shared OrdenarPor As Integer = 0


    ''' <summary>
    ''' zIva = 1 means 0% VAT.
    ''' </summary>
    Public Sub New(Optional zTr As zDecimales.TipoRedondeo = zDecimales.TipoRedondeo.VentasParaTotal)

        Me.zIvaIncluido = True
        Me.zIva = 1
        Me.zRE0 = 0

        Me.Tr = zTr

    End Sub


    Public Sub New(Precio As [Decimal], CodIva As [Decimal], Iva As [Decimal], IvaIncluido As Boolean, Optional zTr As zDecimales.TipoRedondeo = zDecimales.TipoRedondeo.VentasParaTotal, Optional RecargoEquiv As [Decimal] = 0)

        Me.zIvaIncluido = True
        Me.zIva = 1
        Me.zRE0 = 1
        Me.Tr = zTr

        ' zRE0 set above is replaced here, because Asignar always stores RecargoEquiv / 100.
        Asignar(Precio, CodIva, Iva, IvaIncluido, RecargoEquiv)

    End Sub

    ''' <summary>
    ''' Rates outside 0–100 become 0. RecargoEquiv is stored as given, without the range check the
    ''' property setter applies. Both rates and the side are set before Valor, so the setter already
    ''' uses them.
    ''' </summary>
    Public Sub Asignar(Precio As [Decimal], CodIva As [Decimal], Iva As [Decimal], IvaIncluido As Boolean, Optional RecargoEquiv As [Decimal] = 0)

        If Iva < 0 Or Iva > 100 Then Iva = 0
        zIvaIncluido = IvaIncluido
        zCodIva = CodIva
        zIva = 1 + Iva / 100
        zRE0 = RecargoEquiv / 100
        Me.Valor = Precio

    End Sub

    Public Sub CambioSigno()

        zPrecioBase = -zPrecioBase
        zPrecioConIva = -zPrecioConIva
        zPrecioDelRE = -zPrecioDelRE

    End Sub

    Public Property CodigoIva() As [Decimal]
        Get
            Return zCodIva
        End Get
        Set(value As [Decimal])
            zCodIva = value
        End Set
    End Property

    Public Property Iva() As [Decimal]
        Get
            Return (zIva - 1) * 100
        End Get
        Set(value As [Decimal])

            If value < 0 Or value > 100 Then value = 0

            ' The base is kept and the VAT-inclusive amount is recomputed; for example, a base of
            ' 100 going from 10% to 21% moves ValorConIva from 110 to 121.
            zIva = 1 + value / 100
            Me.ValorBase = zPrecioBase

        End Set
    End Property

    'Permite Asignar o leer El RecargoEquivalencia
    Public Property RecargoEquiv() As [Decimal]
        Get
            Return zRE0 * 100
        End Get
        Set(value As [Decimal])
            If value < 0 Or value > 100 Then value = 0

            zRE0 = value / 100
            ' Only the surcharge amount is recomputed, from the current base.
            zPrecioDelRE = zDecimales.FPrecioIndex(zPrecioBase * zRE0, Tr)
        End Set
    End Property

    Public Property IvaIncluido() As Boolean
        Get
            Return zIvaIncluido
        End Get
        Set(value As Boolean)
            zIvaIncluido = value
        End Set
    End Property

    Public Property Valor() As [Decimal]
        Get
            If zIvaIncluido = True Then
                Return zPrecioConIva
            Else
                Return zPrecioBase
            End If

        End Get
        Set(value As [Decimal])

            ' Example at 21% with VAT included, a 5.2% surcharge and two decimals: setting 121
            ' gives a base of 100 and a surcharge of 5.20.
            If zIvaIncluido = True Then

                zPrecioConIva = zDecimales.FPrecioIndex(value, Tr)

                zPrecioBase = zDecimales.FPrecioIndex(zPrecioConIva / zIva, TrCalculos)

            Else

                zPrecioBase = zDecimales.FPrecioIndex(value, TrCalculos)
                zPrecioConIva = zDecimales.FPrecioIndex(zPrecioBase * zIva, Tr)

            End If

            zPrecioDelRE = zDecimales.FPrecioIndex(zPrecioBase * zRE0, Tr)

        End Set
    End Property

    Public Property ValorBase() As [Decimal]
        Get
            Return zPrecioBase
        End Get
        Set(value As [Decimal])

            zPrecioBase = zDecimales.FPrecioIndex(value, TrCalculos)
            zPrecioConIva = zDecimales.FPrecioIndex(zPrecioBase * zIva, Tr)
            zPrecioDelRE = zDecimales.FPrecioIndex(zPrecioBase * zRE0, Tr)

        End Set
    End Property

    Public Property ValorConIva() As [Decimal]
        Get
            Return zPrecioConIva
        End Get
        Set(value As [Decimal])

            zPrecioConIva = zDecimales.FPrecioIndex(value, Tr)
            zPrecioBase = zDecimales.FPrecioIndex(zPrecioConIva / zIva, TrCalculos)
            zPrecioDelRE = zDecimales.FPrecioIndex(zPrecioBase * zRE0, Tr)

        End Set
    End Property

    Public ReadOnly Property ValorIva() As [Decimal]
        Get
            ' The difference of two separately rounded amounts, so it can differ by a rounding
            ' unit from the base multiplied by the rate.
            Return zPrecioConIva - zPrecioBase
        End Get
    End Property

    Public ReadOnly Property ValorRE() As [Decimal]
        Get
            Return zPrecioDelRE
        End Get
    End Property

    Public ReadOnly Property ValorConIva_y_RE() As [Decimal]
        Get
            Return zPrecioConIva + zPrecioDelRE
        End Get
    End Property

    Public Overloads Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo

        ' Returning 1 makes this item greater than Nothing, so Nothing values sort first.
        If obj Is Nothing Then Return 1

        ' Any other type makes CType throw InvalidCastException.
        Dim dineroU As zClsDineroUnitario = CType(obj, zClsDineroUnitario)

        If OrdenarPor = 0 Then

            If Me.Iva > dineroU.Iva Then
                Return 1
            ElseIf Me.Iva < dineroU.Iva Then
                Return -1
            Else
                Return 0
            End If

        ElseIf OrdenarPor = 1 Then

            If Me.ValorConIva > dineroU.ValorConIva Then
                Return 1
            ElseIf Me.ValorConIva < dineroU.ValorConIva Then
                Return -1
            Else
                Return 0
            End If

        Else

            Return 0

        End If

    End Function

    Public Overrides Function ToString() As String

        Dim s As String

        If zIvaIncluido = True Then
            s = "(Incluído)" & vbCrLf
        Else
            s = "(No Incluído)" & vbCrLf
        End If

        ' The arguments are ordered as base, VAT, total, rate and label, while the format shows
        ' the total first.
        Return String.Format("Total: {2}  #  Base: {0}  #  Iva: {1}  #  %Iva: {3}  {4}", Me.ValorBase, Me.ValorIva, Me.ValorConIva, Me.Iva, s)

    End Function

End Class
