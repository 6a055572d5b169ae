''' <summary>
''' Stores fixed-length text records in a file, addressed by 1-based record number. Abrir opens the
''' stream and fixes the record size, and Cerrar releases it. EscribirRegistro and LeerRegistro seek
''' to (number − 1) × size, so both depend on that size staying unchanged while the file is open.
''' </summary>
Public Class clsFicheroBinario

    Private _EstaAbierto As Boolean = False

    Public AutoFlush As Boolean = False

    Private _TamRegistro As Integer
    Private st As System.IO.Stream
    Private bw As System.IO.BinaryWriter
    Private br As System.IO.BinaryReader

    Public Sub New()
    End Sub

    Public Sub New(PathFichero As String, BytesReg As Integer, Optional Modo As System.IO.FileMode = System.IO.FileMode.OpenOrCreate, Optional Acceso As System.IO.FileAccess = System.IO.FileAccess.ReadWrite)
        Abrir(PathFichero, BytesReg, Modo, Acceso)
    End Sub

    '  Nº de Registros
    Public Property NumRegistros As Long
        Get
            If _TamRegistro > 0 Then
                ' Counts whole records only, e.g. 250 bytes with 100-byte records gives 2.
                Return st.Length \ _TamRegistro
            Else
                Return 0
            End If
        End Get
        Set(longitud As Long)
            ' Truncates or extends the file to an exact multiple of the record size.
            st.SetLength(longitud * _TamRegistro)
        End Set
    End Property

    '  Tamaño del Registro en Bytes
    Public ReadOnly Property TamRegistro As Integer
        Get
            TamRegistro = _TamRegistro
        End Get
    End Property

    '  Devuelve true si el fichero está abierto
    Public ReadOnly Property EstaAbierto As Boolean
        Get
            EstaAbierto = _EstaAbierto
        End Get
    End Property

    Public Sub Abrir(PathFichero As String, BytesReg As Integer, Optional Modo As System.IO.FileMode = System.IO.FileMode.OpenOrCreate, Optional Acceso As System.IO.FileAccess = System.IO.FileAccess.ReadWrite)
        If _EstaAbierto Then Cerrar()

        ' Reset on every open, so AutoFlush must be set after Abrir.
        AutoFlush = False
        Try
            ' FileShare.ReadWrite lets other handles read and write the file at the same time.
            st = System.IO.File.Open(PathFichero, Modo, Acceso, System.IO.FileShare.ReadWrite)
            ' Offsets assume one byte per character, which holds only when this encoding writes
            ' each character as a single byte.
            bw = New System.IO.BinaryWriter(st, System.Text.Encoding.Default)
            br = New System.IO.BinaryReader(st, System.Text.Encoding.Default)
            _EstaAbierto = True
            _TamRegistro = BytesReg
        Catch ex As Exception
            ' Open failures are swallowed, so callers must check EstaAbierto.
            _EstaAbierto = False
        End Try

    End Sub

    Public Sub Cerrar()
        If _EstaAbierto Then
            br.Close()
            bw.Close()
            st.Close()
            _EstaAbierto = False
            _TamRegistro = 0
        End If
    End Sub

    Public Sub EscribirRegistro(Reg As String, Posicion As Integer)
        Dim ptr As Integer, LngAuxRec As Integer

        If _EstaAbierto = False Then Exit Sub
        If Posicion < 1 Then Exit Sub

        '  Situarse en el registro
        ptr = (Posicion - 1) * _TamRegistro
        ' Record 3 with 100-byte records starts at byte 200; writing past the end extends the
        ' file.
        st.Seek(ptr, System.IO.SeekOrigin.Begin)


        LngAuxRec = Reg.Length
        '  Escribir registro en el fichero
        If LngAuxRec < _TamRegistro Then Reg = Reg.PadRight(_TamRegistro, CChar(" "))
        If LngAuxRec > _TamRegistro Then Reg = Reg.Substring(0, _TamRegistro)
        bw.Write(Reg.ToCharArray)
        If AutoFlush Then st.Flush()
    End Sub

    Public Function LeerRegistro(Posicion As Integer) As String
        Dim Ptr As Integer
        If Posicion < 1 Then
            Return ""
        ElseIf Posicion > NumRegistros Then
            Return ""
        Else
            ' Situarse en el registro
            Ptr = (Posicion - 1) * _TamRegistro
            st.Seek(Ptr, System.IO.SeekOrigin.Begin)
            Return New String(br.ReadChars(_TamRegistro))
        End If
    End Function


    Public Sub Flush()
        st.Flush()
    End Sub

End Class
