''' <summary>
''' Keeps one table as an index file (.DIR) driven through fats_w32.dll plus a .DAT file of
''' fixed-length records. The record number returned by the index is the slot used in the .DAT.
''' Fields and keys are numbered from 1, and slot 0 of every array is an unused base.
''' </summary>
Public Class clsFatsTabla
#Region " DLL "

    Private Declare Function dll_FATSInit Lib "fats_w32.dll" Alias "FATSInit" (ByVal nSize As Integer, ByVal nAPI As Integer) As Integer
    Private Declare Function dll_FATSExit Lib "fats_w32.dll" Alias "FATSExit" (ByVal dwFatsData As Integer) As Integer

    ''' <summary>
    ''' Returns the record number. The error code and the length of the current key come back
    ''' through the ByRef arguments.
    ''' </summary>
    Private Declare Ansi Function dll_FATSCall Lib "fats_w32.dll" Alias "FATSCallA" (ByVal lpCmnd As String, ByRef nErrorcode As Integer, ByRef nKeylen As Integer, ByVal dwFatsData As Integer) As Integer
    Private Declare Ansi Sub dll_FATSGetKey Lib "fats_w32.dll" Alias "FATSGetKeyA" (ByVal lpFatsKey As String, ByVal dwFatsData As Integer)

#End Region
    
    ''' <summary>
    ''' Record number from the last call. It is the .DAT slot used by reads and inserts.
    ''' </summary>
    Private FatsRecno As Integer                      'Salida de cadena Fats
    Private FATSKEY As String                       'Salida de clave  Fats
    Private FatsData As Integer                       'Identificador devuelto por la inicialización de Fats

    'Fichero binario:
    Private FicheroBinario As New clsFicheroBinario   'Fichero donde se almacenan los datos
    Private DatEstaAbierto As Boolean = False
    Private DatNomFichero As String                 'Nombre del fichero .DAT
    Private DirNomFichero As String                 'Nombre del fichero .DIR
    Private DatTamanyoReg As Integer = 0            'Tamaño del registro
    Private DatPunteroReg As Integer                'Nº de Reg dentro del fichero

    Private DirNumCampos As Integer = 0             'Nº de Campos de la Tabla
    Private DirNumClaves As Integer = 0             'Nº de Claves Principal + Claves Extra
    Private DirPosicionCampo(0) As Integer          'Posición(dentro del Reg) de cada Campo (CAMPOS)
    Private DirTamanyoCampo(0) As Integer           'Tamaño de Cada Campo (CAMPOS)
    Private DirCampoDeClave(0) As Integer           'Nº de Campo que apunta cada Clave
    Private sCampo(0) As String                     'Valor de cada Campo (Memoria)
    ''' <summary>
    ''' Key values as last read from or written to the .DAT. Updates and next/previous navigation
    ''' use these, not the edited fields.
    ''' </summary>
    Private sClaveDisco(0) As String                'Valor de cada Clave (Grabado en disco)

    ''' <summary>
    ''' Separates every command argument, so field values used as keys must not contain it.
    ''' </summary>
    Private Const sf As String = vbVerticalTab      'Delimitador de los comandos Fats
    ''' <summary>
    ''' Set by every call to the DLL. 2001 is set here when there is no current record to update.
    ''' </summary>
    Public ErrorFats As Integer

    Public Sub New()
        DirPosicionCampo(0) = 0
        DirTamanyoCampo(0) = 0
        DirCampoDeClave(0) = 0
        ' FatsData is passed to every later call.
        FatsData = dll_FATSInit(0, 0)
    End Sub


    'Métodos Públicos--------------------------------------------

	'AddCampo. Añade un campo a la tabla
	'Ej: Tabla.AddCampo(20,SI)  -> Este campo será clave principal (O simple: solo habrá un campo índice)
    '    Tabla.AddCampo(20)     -> Este campo no tendrá índice
    '    Tabla.AddCampo(20,SI)  -> Este campo será una clave extra
	Public Sub AddCampo(ByVal Longitud As Integer, ByVal EsIndice As Boolean)
		'  Los campos se definen en orden creciente (idem las zonas en las que esten incluidos)
        DirNumCampos += 1
        ReDim Preserve DirPosicionCampo(DirNumCampos)
        ' Positions are 1-based. Example: AddCampo(20, True) then AddCampo(8, False) gives
        ' positions 1 and 21 and a 28-byte record.
        DirPosicionCampo(DirNumCampos) = DirPosicionCampo(DirNumCampos - 1) + DirTamanyoCampo(DirNumCampos - 1)
        ' Only the first field lands here, since slot 0 has position and size 0.
        If DirPosicionCampo(DirNumCampos) = 0 Then DirPosicionCampo(DirNumCampos) = 1
        ReDim Preserve DirTamanyoCampo(DirNumCampos)
        DirTamanyoCampo(DirNumCampos) = Longitud
        DatTamanyoReg += Longitud
        If EsIndice Then
            DirNumClaves += 1
            ReDim Preserve DirCampoDeClave(DirNumClaves)
            DirCampoDeClave(DirNumClaves) = DirNumCampos
        End If
    End Sub

    ''' <summary>
    ''' Fichero is the path without extension. Failures leave the table closed, and index errors are
    ''' in ErrorFats.
    ''' </summary>
    Public Sub AbrirTabla(ByRef Fichero As String, Optional ByVal EscrituraSegura As Boolean = True, Optional ByVal ModoRed As Integer = 2)
        DatNomFichero = Fichero & ".DAT"
        DirNomFichero = Fichero & ".DIR"
		
        ' Fields start as Nothing. Each must be read, cleared with BorrarBuffer or assigned before
        ' Campo or Grabar uses it.
        ReDim sCampo(DirNumCampos)
        ReDim sClaveDisco(DirNumClaves)

		CerrarTabla()   'Por si ya está abierta
		' --------------- Si no existe el fichero de índices -> crearlo
		If My.Computer.FileSystem.FileExists(DirNomFichero) = False Then
            zCrearFicheroIndice()
            If ErrorFats Then Exit Sub
        End If
		
		' ----------- Abrir fichero binario
		FicheroBinario.Abrir(DatNomFichero, DatTamanyoReg)
		' Set after Abrir, because Abrir resets AutoFlush to False.
		FicheroBinario.AutoFlush = EscrituraSegura
		If FicheroBinario.EstaAbierto = False Then Exit Sub
		
		' ---------------------- Abrir Fats
		zComando_O(DirNomFichero, 1)
        If ErrorFats Then
            ' Keeps the .DAT from staying open when the index cannot be opened.
            FicheroBinario.Cerrar()
            Exit Sub
        End If
		
		' ---------------------- Situarlo en el modo de red indicado
		zComando_Y(ModoRed)
        If ErrorFats Then
            ' Releases the .DAT and the index when the network mode cannot be set, keeping its error.
            Dim ErrorModoRed As Integer = ErrorFats
            FicheroBinario.Cerrar()
            zComando_K(1)
            ErrorFats = ErrorModoRed
            Exit Sub
        End If

		' Only set once every step has succeeded. CerrarTabla does nothing until then.
		DatEstaAbierto = True
        
    End Sub	
	
	Public Sub CerrarTabla()
		' Lets CerrarTabla run twice, or before opening, without sending K to the index.
		If DatEstaAbierto = False Then Exit Sub
		DatEstaAbierto = False
		FicheroBinario.Cerrar()
        zComando_K(1)
    End Sub	

    
    'Acceso Campos Registro--------------------------------------------

	' Con .Campo(N)
	' Devuelve un campo (sin posiciones de relleno)
	Default Public Property Campo(ByVal Indice As Integer) As String
		Get
			' Trims both ends, so leading spaces stored in the field are also lost.
			Campo = sCampo(Indice).Trim
		End Get
		Set
			sCampo(Indice) = Value
		End Set
	End Property

	' Todas las posiciones tal cuales
	Public Property CampoSinTrim(Indice As Integer) As String
        Get
            CampoSinTrim = sCampo(Indice)
        End Get
        Set(Valor As String)
            sCampo(Indice) = Valor
        End Set
    End Property

	' Cuando se usa el campo como tipo numérico
    Public ReadOnly Property CampoDecimal(Indice As Integer) As Decimal
        Get
            ' Culture-dependent conversion. An empty field raises an error.
            CampoDecimal = CDec(sCampo(Indice).Trim)
        End Get
    End Property

    ' Cuando se usa el campo como tipo boolean
    Public ReadOnly Property CampoBoolean(Indice As Integer) As Boolean
        Get
            ' Compares the raw value, so only exactly "S" with no padding is True.
            If sCampo(Indice) = "S" Then Return True Else Return False
        End Get
    End Property

    ' Cuando se usa el campo como tipo datetime
    Public ReadOnly Property CampoFecha(Indice As Integer) As DateTime
        Get
            If Me(Indice) <> "" Then
                ' An empty field gives zSQL.FechaMinima instead of raising an error.
                CampoFecha = CDate(Me(Indice))
            Else
                CampoFecha = zSQL.FechaMinima
            End If
        End Get
    End Property

    Public ReadOnly Property NumeroCampos() As Integer
        Get
            NumeroCampos = DirNumCampos
        End Get
    End Property

    Public ReadOnly Property NumeroClaves() As Integer
        Get
            NumeroClaves = DirNumClaves
        End Get
    End Property

	'--------------------------------------------
	Public Sub BorrarBuffer()
		' Borra el registro y la clave actual (ya no se tiene registro ni posición)
		Dim i As Integer
		
		For i = 1 To DirNumCampos
			sCampo(i) = ""
		Next
		For i = 1 To DirNumClaves
			sClaveDisco(i) = ""
		Next
		' Zero means no current record. Grabar will search by key, ActualizarRegistro refuses and
		' Borrar does nothing.
		DatPunteroReg = 0
	End Sub
	
	Public Sub Grabar()
		' Según el estado actual realiza un update o insert
		Dim Actualizar As Boolean
		
		Actualizar = False
        '  Si en registro está cargado del disco  (sPersAnt y Recno)
        If sCampo(1) = sClaveDisco(1) And DatPunteroReg <> 0 Then Actualizar = True
        'Si la clave principal no está cargada del disco, buscarla. Si se encuentra, actualizar
        '  (Si no se encuentra, dejar el recno a cero -> ha inserción)
        If Actualizar = False Then
            ' Looks up key 1 with the value of field 1.
            zComando_S(1, 1, sCampo(1))
            If ErrorFats = 0 Then
                DatPunteroReg = FatsRecno
                Actualizar = True
            End If
        End If

        If Actualizar Then
            ' Reload the indexed values from the .DAT so the R commands replace what the index
            ' really holds, not the values of a previously read record.
            zLeeClavesDisco(DatPunteroReg)
            ActualizarRegistro()
            ' Only an update that could not start falls back to inserting a new record.
            If ErrorFats = 2001 Then CrearNuevoRegistro()
        Else
            CrearNuevoRegistro()
        End If
    End Sub

    Public Sub CrearNuevoRegistro()
        ' The index assigns the new record number, which then becomes the .DAT slot.
        zComando_I(1, zCadenaDeClaves())
        If ErrorFats Then Exit Sub
        '  (Actualiza las claves del disco y la posición del registro)
        zGrabaRegDAT(FatsRecno)
    End Sub


    Public Sub ActualizarRegistro()
        If DatPunteroReg = 0 Then
            ErrorFats = 2001    'No está en memoria (LeerXXXX) el registro a actualizar
            Exit Sub
        End If
        ' Without this, a save where no key changed would keep an earlier error and skip writing
        ' the .DAT.
        ErrorFats = 0
        Dim NumClave As Integer, CampoIndice As Integer, TamanyoCampo As Integer
        Dim sMemoria As String, sDisco As String
        ' Hacer una a una las actualizaciones del fichero de índices
        For NumClave = 1 To DirNumClaves
            CampoIndice = DirCampoDeClave(NumClave)
            TamanyoCampo = DirTamanyoCampo(CampoIndice)
            'Obtener la clave en memoria y la que está en disco en iguales condiciones
            sMemoria = sCampo(CampoIndice).PadRight(TamanyoCampo)
            sDisco = sClaveDisco(NumClave).PadRight(TamanyoCampo)
            ' Si las dos claves son iguales -> Pasar la siguiente clave
            If sDisco <> sMemoria Then
                ' Keys replaced before a later failure stay replaced. The .DAT is written only
                ' when all of them succeed.
                zComando_R(1, NumClave, DatPunteroReg, sDisco, sMemoria)
            End If
            ' Si hay un error salir
            If ErrorFats Then Exit Sub
        Next

        ' Actualizar el fichero de datos
        zGrabaRegDAT(DatPunteroReg)
    End Sub


    Public Sub LeerGenerico(ByVal NumClave As Integer, ByRef ValorClave As String)
        zComando_G(1, NumClave, ValorClave)
        ' Error 12 from G is accepted as a found record, in this reader only.
        If ErrorFats = 12 Then ErrorFats = 0
        If ErrorFats = 0 Then zLeeRegDAT(FatsRecno)
        ' Any failure clears the buffer, so the next LeerSiguiente or LeerAnterior starts from an
        ' empty key and record 0.
        If ErrorFats Then BorrarBuffer()
    End Sub

    Public Sub LeerExacto(ByVal NumClave As Integer, ByRef ValorClave As String)
        zComando_S(1, NumClave, ValorClave)
        If ErrorFats = 0 Then zLeeRegDAT(FatsRecno)
        If ErrorFats Then BorrarBuffer()
    End Sub

	Public Sub LeerPrimero(ByVal NumClave As Integer)
		zComando_F(1, NumClave)
		If ErrorFats = 0 Then zLeeRegDAT(FatsRecno)
		If ErrorFats Then BorrarBuffer()
	End Sub	

	Public Sub LeerUltimo(ByVal NumClave As Integer)
		zComando_L(1, NumClave)
		If ErrorFats = 0 Then zLeeRegDAT(FatsRecno)
		If ErrorFats Then BorrarBuffer()
	End Sub	

    Public Sub LeerAnterior(ByVal NumClave As Integer)
        ' Moves from the last read record and its stored key, whatever the fields hold now.
        zComando_E(1, NumClave, sClaveDisco(NumClave), DatPunteroReg)
        If ErrorFats = 0 Then zLeeRegDAT(FatsRecno)
        If ErrorFats Then BorrarBuffer()
    End Sub

    Public Sub LeerSiguiente(ByVal NumClave As Integer)
        zComando_A(1, NumClave, sClaveDisco(NumClave), DatPunteroReg)
        If ErrorFats = 0 Then zLeeRegDAT(FatsRecno)
        If ErrorFats Then BorrarBuffer()
    End Sub


    Public Sub Borrar()
        Dim Reg As String, CadClaves As String
        If DatPunteroReg = 0 Then Exit Sub
        ' Built from the current fields, so key fields must not have been edited since the read.
        CadClaves = zCadenaDeClaves()
        zComando_D(1, DatPunteroReg, CadClaves)
        If ErrorFats = 0 Then
            '  Borrar el registro del fichero DAT
            Reg = New String(Chr(0), DatTamanyoReg)
            FicheroBinario.EscribirRegistro(Reg, DatPunteroReg)
            '  Borrar el buffer
            BorrarBuffer()
        End If
    End Sub

	
	Public Sub VolcarBuffer()
        ' Needed only when AbrirTabla was called with EscrituraSegura False.
        FicheroBinario.Flush()
    End Sub	
	
    
    'Métodos Privados------------------------------------------

    Private Sub zCrearFicheroIndice()
        'Como Max Key Length se toma el tamaño de la clave más grande
        '  (Como Max Keys se toma el número de claves)
        Dim NumClave As Integer, MaxKeyLength As Integer, TamCampo As Integer
        ' Example: keys on fields of 20 and 8 bytes give MaxKeyLength 20 and MaxKeys 2.
        MaxKeyLength = 0
        For NumClave = 1 To DirNumClaves
            TamCampo = DirTamanyoCampo(DirCampoDeClave(NumClave))
            If TamCampo > MaxKeyLength Then MaxKeyLength = TamCampo
        Next
        zComando_C(DirNomFichero, MaxKeyLength, DirNumClaves, 1)
    End Sub

    Private Sub zGrabaRegDAT(ByVal NumRegistro As Integer)
		'  Graba un registro del DAT, y actualiza la clave en disco
        Dim Longitud As Integer, NumeroCampo As Integer
        Dim Registro As String

        Dim sb As New System.Text.StringBuilder(DatTamanyoReg)
        ' Makes the written record current, so a later Grabar updates it.
        DatPunteroReg = NumRegistro
        For NumeroCampo = 1 To DirNumCampos
            Longitud = DirTamanyoCampo(NumeroCampo)
            ' A value longer than its field shifts every later field, and EscribirRegistro then
            ' cuts the record at its size.
            sb.Append(sCampo(NumeroCampo).PadRight(Longitud))
        Next
      
        'Escribir el registro en el fichero
        Registro = sb.ToString()
        FicheroBinario.EscribirRegistro(Registro, NumRegistro)

        'Actualizar la clave en disco
        For NumeroCampo = 1 To DirNumClaves
            ' Copies the unpadded memory values. ActualizarRegistro pads both sides before
            ' comparing.
            sClaveDisco(NumeroCampo) = sCampo(DirCampoDeClave(NumeroCampo))
        Next

	End Sub	

    Private Sub zLeeRegDAT(ByVal NumRegistro As Integer)
        'Lee un registro del DAT, y actualiza la clave en disco
        Dim NumeroCampo As Integer
        Dim Registro As String

        DatPunteroReg = NumRegistro
        ' The record must exist: past the end, LeerRegistro returns "" and Substring raises an
        ' error. A deleted record reads back as zero bytes.
        Registro = FicheroBinario.LeerRegistro(NumRegistro)

        For NumeroCampo = 1 To DirNumCampos
            ' Positions are 1-based, hence the - 1.
            sCampo(NumeroCampo) = Registro.Substring(DirPosicionCampo(NumeroCampo) - 1, DirTamanyoCampo(NumeroCampo))
        Next

		'Actualizar la clave en disco
        For NumeroCampo = 1 To DirNumClaves
            '  Pasar los datos al buffer de índice
            sClaveDisco(NumeroCampo) = sCampo(DirCampoDeClave(NumeroCampo))
        Next
    End Sub

    Private Sub zLeeClavesDisco(ByVal NumRegistro As Integer)
        'Leer las claves del disco y ponerlas en sClaveDisco (Se usa con Grabar)
        Dim NumeroCampo As Integer, NumeroClavePtr As Integer
        Dim Registro As String

        Registro = FicheroBinario.LeerRegistro(NumRegistro)
        For NumeroCampo = 1 To DirNumClaves
            NumeroClavePtr = DirCampoDeClave(NumeroCampo)
            sClaveDisco(NumeroCampo) = Registro.Substring(DirPosicionCampo(NumeroClavePtr) - 1, DirTamanyoCampo(NumeroClavePtr))
        Next
    End Sub


    ' Los comandos del FATS
    Private Function zCadenaDeClaves() As String
        'Devuelve la cadena concatenada de claves a partir de sCampo (SALIDAS de los campos indice)
        Dim NumeroClave As Integer, NumeroCampo As Integer

        ' Example: keys of 4 and 3 bytes holding "AB" and "X" give "AB  ", the delimiter, then "X
        ' ". 500 is only the starting capacity.
        Dim sb As New System.Text.StringBuilder(500)
        For NumeroClave = 1 To DirNumClaves
            NumeroCampo = DirCampoDeClave(NumeroClave)
            sb.Append(sCampo(NumeroCampo).PadRight(DirTamanyoCampo(NumeroCampo)))
            If NumeroClave < DirNumClaves Then sb.Append(sf)
        Next

        Return sb.ToString()
    End Function

    ' Comandos Fats
    Private Sub zFATSCall(ByRef Comando As String)
        ' Rutina interna que llama a Fats, (inter|GETKEY)
        '  Al final de esta rutina las variable FatsRecno y FATSKEY
        ' almacenan el Rec_o y la clave que este utilizando Fats en ese momento
        Dim dwKeyLength As Integer 'Longitu de la clave
        ' The DLL returns the record number directly.
        FatsRecno = dll_FATSCall(Comando, ErrorFats, dwKeyLength, FatsData)

        If dwKeyLength > 0 Then    ' Copiamos el valor de la llave leida
            ' The buffer is sized to the reported key length before FATSGetKey fills it.
            FATSKEY = New String(" "c, dwKeyLength)
            dll_FATSGetKey(FATSKEY, FatsData)
        Else
            FATSKEY = ""
        End If
    End Sub

#Region "Funciones Fats"

    ''' <summary>
    ''' Each command starts with the delimiter and takes its arguments by position. The order
    ''' differs per command and must be kept as it is.
    ''' </summary>
    Private Sub zComando_C(ByRef Filename As String, ByVal MaxKeyLength As Integer, ByVal MaxKeys As Integer, ByVal nFile As Integer)
        Dim Comando As String
        Comando = sf & "C" & sf & Filename & sf & MaxKeyLength & sf & MaxKeys & sf & "A" & sf & nFile
        zFATSCall(Comando)
    End Sub

    Private Sub zComando_O(ByRef Filename As String, ByVal nFile As Integer)
        Dim Comando As String
        Comando = sf & "O" & sf & Filename & sf & nFile
        zFATSCall(Comando)
    End Sub

    Private Sub zComando_K(ByVal nFile As Integer)
        Dim Comando As String
        Comando = sf & "K" & sf & nFile
        zFATSCall(Comando)
    End Sub

    'OJO: Sin argumentos
    Private Sub zComando_Ktotal()
        Dim Comando As String
        Comando = sf & "K"
        zFATSCall(Comando)
    End Sub


    'Comando I
    Private Sub zComando_I(ByVal nFile As Integer, ByRef CadenaClaves As String)
        Dim Comando As String
        Comando = sf & "I" & sf & nFile & sf & CadenaClaves
        zFATSCall(Comando)
    End Sub

    Private Sub zComando_R(ByVal nFile As Integer, ByVal nKey As Integer, ByVal nRecord As Integer, ByRef sKeyOld As String, ByRef sKeyNew As String)
        Dim Comando As String
        Comando = sf & "R" & sf & nKey & sf & nRecord & sf & nFile & sf & sKeyOld & sf & sKeyNew
        zFATSCall(Comando)
    End Sub

    Private Sub zComando_G(ByVal nFile As Integer, ByVal nKey As Integer, ByRef sKey As String)
        Dim Comando As String
        Comando = sf & "G" & sf & nKey & sf & nFile & sf & sKey
        zFATSCall(Comando)
    End Sub

    Private Sub zComando_S(ByVal nFile As Integer, ByVal nKey As Integer, ByRef sKey As String)
        Dim Comando As String
        Comando = sf & "S" & sf & nKey & sf & nFile & sf & sKey
        zFATSCall(Comando)
    End Sub

    Private Sub zComando_L(ByVal nFile As Integer, ByVal nKey As Integer)
        Dim Comando As String
        Comando = sf & "L" & sf & nKey & sf & nFile
        zFATSCall(Comando)
    End Sub

    Private Sub zComando_F(ByVal nFile As Integer, ByVal nKey As Integer)
        Dim Comando As String
        Comando = sf & "F" & sf & nKey & sf & nFile
        zFATSCall(Comando)
    End Sub

    Private Sub zComando_Y(ByVal ModoRefresco As Integer)
        Dim Comando As String
        Comando = sf & "Y" & sf & ModoRefresco
        zFATSCall(Comando)
    End Sub

    Private Sub zComando_D(ByVal nFile As Integer, ByVal nRecord As Integer, ByRef sKey As String)
        Dim Comando As String
        Comando = sf & "D" & sf & nRecord & sf & "N" & sf & nFile & sf & sKey
        zFATSCall(Comando)
    End Sub

    Private Sub zComando_A(ByVal nFile As Integer, ByVal NumClave As Integer, ByRef ValorClave As String, ByVal nRecord As Integer)
        Dim Comando As String
        Comando = sf & "A" & sf & NumClave & sf & nRecord & sf & nFile & sf & ValorClave
        zFATSCall(Comando)
    End Sub

    Private Sub zComando_E(ByVal nFile As Integer, ByVal NumClave As Integer, ByRef ValorClave As String, ByVal nRecord As Integer)
        Dim Comando As String
        Comando = sf & "E" & sf & NumClave & sf & nRecord & sf & nFile & sf & ValorClave
        zFATSCall(Comando)
    End Sub

#End Region

End Class
