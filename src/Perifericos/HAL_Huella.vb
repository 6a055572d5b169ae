''' <summary>
''' Keeps an in-memory list of fingerprint templates keyed by integer code, and provides the base
''' class for scanner drivers that fill that list. HAL_HuellaID pairs a code with a byte buffer
''' sized by BytesDelPatron, which the subclass sets. HAL_Huella grows the list through
''' IndiceAlmacenaje, which reuses the slot that has the same code or appends a new one. Subclasses
''' feed patterns in through AlmacenarPatron and report results through the overridable Lanzar
''' methods, which raise the public events. ImportarPatrones and ExportarPatrones move the whole
''' list through a flat byte array of fixed-size records.
''' </summary>
Public Class HAL_HuellaID
    Public Codigo As Integer
    Public Secuencia() As Byte
    ''' <summary>
    ''' The buffer holds exactly nBytesPatron bytes, indices 0 to nBytesPatron - 1; with 600 it
    ''' spans 0 to 599.
    ''' </summary>
    Public Sub New(ByVal nBytesPatron As Integer)
        ReDim Secuencia(nBytesPatron - 1)
    End Sub
End Class
Public Class HAL_Huella
    Public Event HuellaAlmacenada()
    Public Event HuellaIdentificada(ByVal Codigo As Integer)
    Public Event HuellaNoIdentificada()
    Public Event HuellaFaltanNLecturas(ByVal nLecturas As Integer)
    Public Event Mensaje(ByVal s As String)
    ''' <summary>
    ''' Code under which the next captured pattern is stored. AlmacenarPatron resets it to 0 after a
    ''' store and after a store refused by the limit, so each assignment covers one capture.
    ''' </summary>
    Public AlmacenarHuellaEnCodigo As Integer
    Public ReconocerHuella As Boolean = True
    ''' <summary>
    ''' Maximum number of slots with a positive code; it is checked only when a new code is stored,
    ''' not when an existing code is overwritten.
    ''' </summary>
    Public LimiteDePatrones As Integer = 150
    Public LecturasParaGrabar As Integer = 1

    Protected IdHuella() As HAL_HuellaID
    ''' <summary>
    ''' Template size in bytes, left at 0 by the base class. A subclass must set it before patterns
    ''' are allocated, imported or exported; ImportarPatrones and ExportarPatrones bail out while it
    ''' is 0.
    ''' </summary>
    Protected BytesDelPatron As Integer
    Protected mMostrarProcesando As Boolean = True
    Protected mControlVisualizacion As PictureBox
    Protected mErrorActivacion As String = ""

    '---------------db.
    Public Overridable Function Activar() As Boolean
        Return False
    End Function
    '---------------db.
    Public Overridable Sub Desactivar()

    End Sub
    '---------------db.
    Protected Overridable Sub ControlVisualizacionAsignado()

    End Sub
    '----------------
    Public Property ErrorActivacion() As String
        Get
            Return mErrorActivacion
        End Get
        Set(ByVal Value As String)
            mErrorActivacion = Value
        End Set
    End Property
    '----------------db.
    Public Sub BorrarPatron(ByVal Codigo As Integer)
        Dim k As Integer
        If Not IdHuella Is Nothing Then
            For k = 0 To IdHuella.GetUpperBound(0)
                If Codigo = IdHuella(k).Codigo Then
                    IdHuella(k).Codigo = -1
                    ReDim IdHuella(k).Secuencia(BytesDelPatron)
                End If
            Next
        End If
    End Sub
    '----------------
    Public Overridable Sub ImportarPatrones(ByVal fc() As Byte)
        Dim i, k, indice, codigo As Integer
        Dim sCodigo As String

        IdHuella = Nothing

        If fc Is Nothing OrElse BytesDelPatron = 0 Then Exit Sub
        For i = 0 To (fc.Length \ (6 + BytesDelPatron)) - 1
            sCodigo = ""
            For k = 0 To 5
                sCodigo &= Chr(fc((6 + BytesDelPatron) * i + k))
            Next
            codigo = CInt(sCodigo)
            ' A code repeated in the input reuses its slot, so the later record overwrites the
            ' earlier one.
            indice = IndiceAlmacenaje(codigo)

            Array.ConstrainedCopy(fc, (6 + BytesDelPatron) * i + 6, IdHuella(indice).Secuencia, 0, BytesDelPatron)
        Next
    End Sub
    '----------------
    Public Function ExportarPatrones() As Byte()
        Dim fc() As Byte, i, j As Integer
        Dim sCodigo As String

        If IdHuella Is Nothing OrElse BytesDelPatron = 0 Then
            Return Nothing
        End If

        Dim nPat As Integer = NumeroPatronesAlmacenados()
        If nPat = 0 Then
            Return Nothing
        End If

        ReDim fc((6 + BytesDelPatron) * nPat - 1)

        ' Reused here as the output record index, so deleted slots leave no gaps in the array.
        nPat = 0
        For i = 0 To IdHuella.GetUpperBound(0)
            If IdHuella(i).Codigo > 0 Then
                ' The code text is left-aligned and padded with spaces to the 6-byte field; for
                ' example, 42 becomes "42" followed by four spaces.
                sCodigo = IdHuella(i).Codigo.ToString.PadRight(6)
                For j = 0 To 5
                    fc((6 + BytesDelPatron) * nPat + j) = CByte(Asc(sCodigo.Chars(j)))
                Next
                IdHuella(i).Secuencia.CopyTo(fc, (6 + BytesDelPatron) * nPat + 6)
                nPat += 1
            End If
        Next

        Return fc
    End Function
    '---------
    Public Function NumeroPatronesAlmacenados() As Integer
        Dim i, n As Integer
        If IdHuella Is Nothing Then Return 0
        For i = 0 To IdHuella.GetUpperBound(0)
            If IdHuella(i).Codigo > 0 Then
                n += 1
            End If
        Next
        Return n
    End Function
    '--------------
    Public Function ExisteCodigo(ByVal Codigo As Integer) As Boolean
        Dim i As Integer
        If IdHuella Is Nothing Then Return False
        For i = 0 To IdHuella.GetUpperBound(0)
            If IdHuella(i).Codigo = Codigo Then Return True
        Next
        Return False

    End Function
    '---------
    Public Property MostrarProcesando() As Boolean
        Get
            Return mMostrarProcesando
        End Get
        Set(ByVal Value As Boolean)
            mMostrarProcesando = Value
        End Set
    End Property
    '---------
    Public Property ControlVisualizacion() As PictureBox
        Get
            Return mControlVisualizacion
        End Get
        Set(ByVal Value As PictureBox)
            mControlVisualizacion = Value
            ' Assigning the control notifies the subclass through this hook.
            ControlVisualizacionAsignado()
        End Set
    End Property
    '----------------
    Protected Sub AlmacenarPatron(ByVal Patron() As Byte)
        Dim indice As Integer

        If Not Patron Is Nothing Then
            If Not ExisteCodigo(AlmacenarHuellaEnCodigo) Then
                If NumeroPatronesAlmacenados() >= LimiteDePatrones Then
                    LanzarMensaje(Traducs.Traducs.Traduc(4975) & " " & LimiteDePatrones)

                    AlmacenarHuellaEnCodigo = 0
                    Exit Sub
                End If
            End If
            indice = IndiceAlmacenaje(AlmacenarHuellaEnCodigo)
            Patron.CopyTo(IdHuella(indice).Secuencia, 0)

            LanzarHuellaAlmacenada()

            AlmacenarHuellaEnCodigo = 0
        End If
    End Sub
    '----------------
    Protected Overridable Sub LanzarMensaje(ByVal s As String)
        RaiseEvent Mensaje(s)
    End Sub
    '----------------
    Protected Overridable Sub LanzarHuellaAlmacenada()
        RaiseEvent HuellaAlmacenada()
    End Sub
    '----------------
    Protected Overridable Sub LanzarHuellaIdentificada(ByVal Codigo As Integer)
        RaiseEvent HuellaIdentificada(Codigo)
    End Sub
    '----------------
    Protected Overridable Sub LanzarHuellaNoIdentificada()
        RaiseEvent HuellaNoIdentificada()
    End Sub
    '----------------
    Protected Overridable Sub LanzarHuellaFaltanNLecturas(ByVal nLecturas As Integer)
        RaiseEvent HuellaFaltanNLecturas(nLecturas)
    End Sub
    '----------------
    Private Function IndiceAlmacenaje(ByVal Codigo As Integer) As Integer
        Dim i As Integer
        If IdHuella Is Nothing Then
            ReDim IdHuella(0)
            IdHuella(0) = New HAL_HuellaID(BytesDelPatron)
            IdHuella(0).Codigo = Codigo
            Return 0
        Else
            Dim n As Integer = IdHuella.GetUpperBound(0)
            For i = 0 To n
                If Codigo = IdHuella(i).Codigo Then
                    Return i
                End If
            Next
            n += 1
            ReDim Preserve IdHuella(n)
            IdHuella(n) = New HAL_HuellaID(BytesDelPatron)
            IdHuella(n).Codigo = Codigo

            Return n
        End If
    End Function
End Class
