' Works out the brand and application from the executable's folder path and builds every data path
' from them as shared, computed properties, creating the folders that must exist. Inicializar must
' run first: it fills mMarca, mAplicacion and mDatosAplicacion, which nearly every path property
' reads. Inicializar_ConEmpresaYVersion runs afterwards to create the per-company folders and move
' old design files into them. Errors are collected as translated text, not thrown. The same file
' also holds command-line flags, code-page file I/O, a forced garbage collection helper, and a
' file-system contract whose WCF version encodes each operation in the file name it sends.
Imports System.ServiceModel
Imports CapaUtil.zClsAplicacion
Imports System.ComponentModel
Imports System.IO
Imports protobuf

Partial Public Class zClsAplicacion

    Partial Public Class Rutas

        ''' <summary>
        ''' Order matters: the candidate lists are built first, then InicializarInterno1 sets brand,
        ''' application and base data path, and only then is the directory list built, because every
        ''' path property reads those fields. The directories are still built and created when the
        ''' first step returned an error, from whatever the fields hold then, and both steps' error
        ''' texts are joined into mErroresInicializacion.
        ''' </summary>
        Public Shared Sub Inicializar()
            'Cuando se inicia se definen una sola vez las rutas para que el proceso sea más rápido.
            Dim VersionMinimaMultiempresa As Integer = 4

            'Marcas
            Dim ListaMarcas As New List(Of String)
            With ListaMarcas
                ' Each entry is a byte array turned into text by zDesTransformar;
                ' InicializarInterno1 matches them as prefixes of the second path segment.
                .Add(zDesTransformar({139, 98, 117, 87, 203, 53, 18, 63, 123, 162, 50, 17, 22, 192}))
                .Add(zDesTransformar({138, 192, 70, 172, 84, 111, 149, 184, 33, 36, 201, 34, 180, 200}))
                .Add(zDesTransformar({132, 78, 173, 137, 8, 235, 118, 91, 165, 97, 236, 198, 58, 198}))
            End With

            'Aplicaciones
            Dim ListaAplicaciones As New List(Of String)
            With ListaAplicaciones
                .Add(zDesTransformar({254, 247, 19, 163, 37, 99, 50, 251, 63, 113, 158, 31, 23, 83, 128, 99, 198, 170}))
                .Add(zDesTransformar({221, 7, 108, 197, 32, 140, 50, 50, 93, 194, 7, 102, 177, 30, 90, 31, 175, 86, 247, 28, 50, 137}))
                .Add(zDesTransformar({95, 34, 219, 215, 0, 222, 147, 223, 177, 250, 191, 99, 244, 180, 19, 28}))
            End With

            'Añadimos a la lista de aplicaciones cada una sola y también con Demo
            AddConCarpetaDemo(ListaAplicaciones, zDesTransformar({56, 34, 141, 52, 120, 165, 9, 127, 16, 65, 214, 12, 23, 232, 19, 118}))
            AddConCarpetaDemo(ListaAplicaciones, zDesTransformar({117, 237, 157, 142, 22, 134, 130, 254, 154, 209, 233, 98, 173, 248, 222, 59}))
            AddConCarpetaDemo(ListaAplicaciones, zDesTransformar({180, 237, 57, 133, 113, 97, 141, 71, 46, 201, 18, 5, 166, 92, 216, 250}))
            AddConCarpetaDemo(ListaAplicaciones, zDesTransformar({138, 226, 135, 57, 155, 244, 162, 197, 161, 246, 149, 239, 26, 226, 208, 196}))
            AddConCarpetaDemo(ListaAplicaciones, zDesTransformar({107, 41, 166, 90, 36, 0, 9, 124, 11, 111, 26, 93, 35, 80, 107, 195, 27, 37}))
            AddConCarpetaDemo(ListaAplicaciones, zDesTransformar({96, 181, 91, 15, 205, 51, 223, 44, 73, 143, 95, 185, 44, 62, 130, 46}))
            AddConCarpetaDemo(ListaAplicaciones, zDesTransformar({160, 219, 173, 155, 12, 112, 221, 79, 220, 189, 40, 141, 83, 120, 170, 200, 226, 238}))
            AddConCarpetaDemo(ListaAplicaciones, zDesTransformar({221, 134, 117, 132, 53, 171, 234, 196, 165, 186, 197, 65, 167, 16, 191, 147}))
            AddConCarpetaDemo(ListaAplicaciones, zDesTransformar({175, 83, 69, 201, 243, 10, 158, 140, 245, 202, 105, 135, 234, 32, 107, 225}))
            AddConCarpetaDemo(ListaAplicaciones, zDesTransformar({251, 216, 28, 37, 146, 134, 227, 230, 6, 117, 238, 183}))

            ' Stored before validation, so RutaAplicaciones returns the full candidate list, Demo
            ' variants included, even when no match is found.
            mRutaAplicaciones = ListaAplicaciones.ToArray
            ' Returns "" on success or the text for message 6300; when it fails, mDatosAplicacion
            ' is not assigned by this call.
            mErroresInicializacion = Rutas.InicializarInterno1_MarcaAplicacion(ListaMarcas, ListaAplicaciones, VersionMinimaMultiempresa)


            'Rutas
            Dim ListaDirectorios As New List(Of String)(
            {DatosAplicacion2_TodasLasEmpresas, DatosAplicacion2_TodasLasEmpresas, Rutas.Ayuda,
             Rutas.Ampliaciones, Rutas.CopiasSeguridad, Rutas.DatosGenerales, Rutas.Imagenes,
             Rutas.ImagenesCompartidas, Rutas.ImagenesDisenyoSalon, Rutas.Listados,
             Rutas.ListadosEspeciales, Rutas.ListadosExternos, Rutas.Logs, Rutas.Temp,
             Rutas.ImagenesHandy, Rutas.EstadisticasCartaElectronica})

            'Creamos también los directorios si no existen
            mErroresInicializacion &= Rutas.InicializarInterno2_DirectoriosIniciales(ListaDirectorios)
        End Sub


        'Parámetros 
        Public Shared Function ErroresInicializacion() As String
            Return mErroresInicializacion
        End Function

        'Rutas
        Public Shared Function RutaAplicaciones() As String()
            Return mRutaAplicaciones

        End Function
        ''' <summary>
        ''' Splits the executable's folder on "\" and treats segment 1 as the brand and segment 2 as
        ''' the application; for "C:\A\B\bin" the parts are "C:", "A", "B", "bin". Returns "" when
        ''' both match a candidate, otherwise message 6300, stopping at the first check that fails.
        ''' </summary>
        Private Shared Function InicializarInterno1_MarcaAplicacion(ListaMarcas As List(Of String), ListaAplicaciones As List(Of String), VersionMinimaMultiempresa As Integer) As String
            'Se chequea que la marca y aplicación sea una de las que tenemos.

            'Hemos de detectal la marca y aplicacion a la que pertenece y meterlo dentro de la informacion de la aplicacion
            Dim ListaRutasCortadas() As String = My.Application.Info.DirectoryPath.Split(CChar("\"))
            '1 para la marca
            '2 para la aplicacion

            Dim IndiceMarca As Integer = 1
            Dim IndiceAplicacion As Integer = 2
            ' An upper bound below 2 means fewer than three segments, as in "C:\A", so there is no
            ' application segment to read.
            If ListaRutasCortadas.GetUpperBound(0) < 2 Then
                'Error: No tiene ese numero de directorios.
                Return Traducs.Traducs.Traduc(6300)
            Else
                mMarca = ListaRutasCortadas(IndiceMarca)
                mAplicacion = ListaRutasCortadas(IndiceAplicacion)
                ' The matching below uses the full folder names; mMarca and mAplicacion keep the
                ' actual names, not the matched list entries.
                mEmpresaIdVersionMinima = VersionMinimaMultiempresa

                'Comprobamos que la marca y la aplicacion existan

                'Marcas

                Dim TieneMarca As Boolean = False
                For Each marcaSinDemo As String In ListaMarcas
                    ' Prefix match ignoring case, so a folder "AX" is accepted for a list entry
                    ' "A".
                    If mMarca.StartsWith(marcaSinDemo, StringComparison.InvariantCultureIgnoreCase) Then
                        TieneMarca = True
                        Exit For
                    End If
                Next
                If Not TieneMarca Then
                    Return Traducs.Traducs.Traduc(6300)
                Else
                    TieneMarca = False
                End If


                Dim TieneAplicacion As Boolean = False
                Dim CadenasSeparadoras() As String = {"#"}
                For Each aplicacion As String In ListaAplicaciones
                    ' An entry may carry extra text after "#"; only the part before the first "#"
                    ' is compared and kept in mAplicacionParaBD. With no match, it is left holding
                    ' the last entry checked.
                    mAplicacionParaBD = aplicacion.Split(CadenasSeparadoras, StringSplitOptions.RemoveEmptyEntries)(0)
                    If mAplicacion.StartsWith(mAplicacionParaBD, StringComparison.InvariantCultureIgnoreCase) Then
                        TieneAplicacion = True
                        Exit For
                    End If
                Next

                ' The base data path joins the program-files drive with the real brand and
                ' application folder names, for example "C:\A\B".
                If Not TieneAplicacion Then
                    Return Traducs.Traducs.Traduc(6300)
                Else
                    'Ahora que tenemos la aplicacion podemos obtener sus rutas
                    LeerEmpresaPorDefecto()

                    'Buscamos la ruta de los datos de la aplicacion
                    mDatosAplicacion = $"{UnidadAplicacion}\{mMarca}\{mAplicacion}"
                End If
            End If


            Return ""
        End Function
        ''' <summary>
        ''' Runs zComprobarRuta on every entry and concatenates their error texts, so one failing
        ''' folder does not stop the rest; a repeated entry only finds the folder already there.
        ''' </summary>
        Private Shared Function InicializarInterno2_DirectoriosIniciales(ListaDirectorios As List(Of String)) As String
            Dim str As String = ""
            For Each directorio As String In ListaDirectorios
                str &= zComprobarRuta(directorio)
            Next
            Return str
        End Function

        Public Shared Sub LeerEmpresaPorDefecto()
            ' The company id and description come back by reference. The fallback below compares
            ' strings, so an empty id or "0" becomes "1".
            zClsMultiempresa.leer_empresaXdefecto(mEmpresaId, mEmpresaDescripcion)
            'Por si han quitado la multiempresa
            If mEmpresaId < "1" Then mEmpresaId = "1"
        End Sub
        ''' <summary>
        ''' Meant to run after Inicializar, when the company and version used by
        ''' zSeparadorMultiempresa are known. It creates the company data folder, the client folder
        ''' and its subfolders, then migrates old designs. The migration must come last because it
        ''' copies into Disenyos, which the loop has just created.
        ''' </summary>
        Public Shared Function Inicializar_ConEmpresaYVersion() As String
            Dim s As String = ""

            s &= zComprobarRuta(DatosAplicacion2)
            s &= zComprobarRuta(DatosClientes)

            ' Each path is computed now from the current company and version; changing either
            ' later needs another call to create the new folders.
            For Each ruta In ListaRutasDentroDatosCliente()

                s &= zComprobarRuta(ruta)
            Next

            'Porteo de Disenyos antiguos a dentro de datoscliente
            zComprobarRutaDisenyosOld()

            ' Only folder-creation errors are returned; the migration swallows its own failures.
            Return s
        End Function

        ''' <summary>
        ''' Every entry hangs off DatosClientes, so each one carries the current company segment.
        ''' </summary>
        Public Shared Function ListaRutasDentroDatosCliente() As List(Of String)
            Return New List(Of String)({Entsal, Disenyos, DocumentosDigitales, DocumentosRTF, Etiquetas})
        End Function

        Private Shared Sub AddConCarpetaDemo(ByVal xAplicaciones As List(Of String), ByVal aplicacionBase As String)

            'La añadimos sola
            xAplicaciones.Add(aplicacionBase)

            'Con preDemo
            xAplicaciones.Add($"Demo{aplicacionBase}")
        End Sub

        ''' <summary>
        ''' Splits the input into interleaved pairs, with the key byte at even indexes and the data
        ''' byte at odd ones. It reverses the data bytes and XORs each one with the key at the same
        ''' position, then reads the result as UTF-8. An odd trailing byte is ignored: 14 bytes give
        ''' an upper bound of 13 and Mitad 6, so seven pairs, and 13 bytes also give 6 pairs.
        ''' </summary>
        Private Shared Function zDesTransformar(ByVal bx3 As Byte()) As String
            If bx3 Is Nothing Then Return ""

            Dim Mitad As Integer = bx3.GetUpperBound(0)
            ' For an empty array, the upper bound is -1 and Mitad is -1, so both arrays are empty,
            ' the loops do nothing and the result is "".
            Mitad = (Mitad - 1) \ 2
            Dim Datos(Mitad) As Byte
            Dim Claves(Mitad) As Byte

            For i As Integer = 0 To Mitad
                Claves(i) = bx3(2 * i)
                Datos(i) = bx3(2 * i + 1)
            Next
            ' The data is reversed before XOR, so the first key byte applies to the last data byte
            ' read from the input.
            Array.Reverse(Datos)
            For i As Integer = 0 To Mitad
                Datos(i) = Datos(i) Xor Claves(i)
            Next

            ' A single pair, from 2 or 3 input bytes, that comes out as a zero byte yields ""
            ' instead of a one-character string.
            If Mitad = 0 AndAlso Datos(0) = 0 Then Return ""
            Return System.Text.Encoding.UTF8.GetString(Datos)
        End Function

        ''' <summary>
        ''' Returns "\Empresa" plus the id, such as "\Empresa3" for id "3", or "" when there is no
        ''' id. A version of -1 means the current mVersion. A non-empty EmpresaId overrides the id
        ''' that CadenaEmpresaId derives from the version.
        ''' </summary>
        Private Shared Function zSeparadorMultiempresa(Optional nVersion As Integer = -1, Optional EmpresaId As String = "") As String
            If nVersion = -1 Then nVersion = mVersion
            Dim EmpresaIdEnCadena As String = CadenaEmpresaId(nVersion)

            If EmpresaId <> "" Then EmpresaIdEnCadena = EmpresaId

            If EmpresaIdEnCadena = "" Then Return ""
            Return "\Empresa" & EmpresaIdEnCadena
        End Function
        ''' <summary>
        ''' Creates the folder when it is missing and returns "" on success. On any exception it
        ''' returns message 6301 formatted with the path and a line break, so the callers can
        ''' concatenate results directly.
        ''' </summary>
        Private Shared Function zComprobarRuta(ruta As String) As String
            Try

                If Not My.Computer.FileSystem.DirectoryExists(ruta) Then
                    My.Computer.FileSystem.CreateDirectory(ruta)
                End If
            Catch ex As Exception
                Return String.Format(Traducs.Traducs.Traduc(6301), ruta & vbNewLine)
            End Try
            Return ""
        End Function
        ''' <summary>
        ''' Moves files from the old designs folder under the base data path into the per-company
        ''' Disenyos folder, then deletes the old folder.
        ''' </summary>
        Private Shared Sub zComprobarRutaDisenyosOld()
            With My.Computer.FileSystem
                Try
                    ' Any exception ends the move silently; files not yet processed stay in the
                    ' old folder, and a later call retries while that folder exists.
                    If .DirectoryExists(DisenyosOld) Then
                        Dim ficheros As System.Collections.ObjectModel.ReadOnlyCollection(Of String) =
                    .GetFiles(DisenyosOld)
                        Dim DestinoNuevo As String

                        For Each fichero As String In ficheros
                            DestinoNuevo = Disenyos & "\" & .GetName(fichero)
                            ' An existing destination file wins: the old copy is not copied over
                            ' it but is still deleted on the next line.
                            If Not .FileExists(DestinoNuevo) Then
                                .CopyFile(fichero, DestinoNuevo)
                            End If
                            ' Deleting after each file, then removing the folder with all its
                            ' contents, means subfolders of the old folder are dropped, not moved.
                            .DeleteFile(fichero)
                        Next
                        'Borramos la ruta antigua
                        .DeleteDirectory(DisenyosOld, FileIO.DeleteDirectoryOption.DeleteAllContents)
                    End If
                Catch ex As Exception

                End Try
            End With

        End Sub

        Public Shared ReadOnly Property UnidadAplicacion() As String
            Get
                ' Takes the first two characters of the Program Files path, for example "C:", so
                ' data lives on that drive whatever drive the executable runs from.
                Return My.Computer.FileSystem.SpecialDirectories.ProgramFiles.Substring(0, 2)
            End Get
        End Property


        ''' <summary>
        ''' Holds the value set by InicializarInterno1; it stays unset when brand or application
        ''' validation failed.
        ''' </summary>
        Public Shared ReadOnly Property DatosAplicacion() As String 'unidad_aplicacion\marca\aplicacion
            Get
                Return mDatosAplicacion
            End Get
        End Property

        ''' <summary>
        ''' A separate tree from DatosAplicacion, with "2" appended to the brand folder plus the
        ''' company segment, such as "C:\A2\B\Empresa3" for brand "A", application "B" and company
        ''' "3".
        ''' </summary>
        Public Shared ReadOnly Property DatosAplicacion2(Optional nVersion As Integer = -1) As String
            Get
                Return $"{UnidadAplicacion}\{mMarca}2\{mAplicacion}{zSeparadorMultiempresa(nVersion)}"
            End Get
        End Property
        ''' <summary>
        ''' The same tree as DatosAplicacion2 without any company segment, so it is the parent of
        ''' every company's folder; Inicializar creates it at startup.
        ''' </summary>
        Public Shared ReadOnly Property DatosAplicacion2_TodasLasEmpresas() As String
            Get
                Return $"{UnidadAplicacion}\{mMarca}2\{mAplicacion}"
            End Get
        End Property
        ''' <summary>
        ''' Returns the same path as DatosAplicacion2_TodasLasEmpresas.
        ''' </summary>
        Public Shared ReadOnly Property DatosAplicacion2_TodasLasEmpresasMULTIEMPRESA() As String
            Get
                Return $"{UnidadAplicacion}\{mMarca}2\{mAplicacion}"
            End Get
        End Property

        Public Shared ReadOnly Property Ampliaciones() As String
            Get
                Return mDatosAplicacion & "\Ampliaciones"
            End Get
        End Property

        Public Shared ReadOnly Property Ayuda() As String
            Get
                Return mDatosAplicacion & "\Ayuda"
            End Get
        End Property

        ''' <summary>
        ''' Gives the per-company client data folder, for example "C:\A\B\DatosCliente\Empresa3".
        ''' With no company id it is just "...\DatosCliente", and the properties for Disenyos,
        ''' ENTSAL, documents and labels build on it.
        ''' </summary>
        Public Shared ReadOnly Property DatosClientes(Optional nVersion As Integer = -1, Optional EmpresaID As String = "") As String

            Get
                Return $"{mDatosAplicacion}\DatosCliente{ zSeparadorMultiempresa(nVersion, EmpresaID)}"
            End Get


        End Property

        Public Shared ReadOnly Property DatosGenerales() As String
            Get
                Return mDatosAplicacion & "\DatosGen"
            End Get
        End Property

        Public Shared ReadOnly Property Listados() As String
            Get
                Return mDatosAplicacion & "\Listados"
            End Get
        End Property

        Public Shared ReadOnly Property ListadosEspeciales() As String
            Get
                Return mDatosAplicacion & "\ListadosEspeciales"
            End Get
        End Property

        Public Shared ReadOnly Property ListadosExternos() As String
            Get
                Return mDatosAplicacion & "\ListadosExternos"
            End Get
        End Property

        Public Shared ReadOnly Property Imagenes() As String
            Get
                Return mDatosAplicacion & "\Imagenes"
            End Get
        End Property

        ''' <summary>
        ''' Always ends in a company folder: an empty id becomes "1". Inicializar creates this
        ''' folder with whatever id is current at startup.
        ''' </summary>
        Public Shared ReadOnly Property ImagenesCompartidas() As String
            Get
                Dim EmpresaId As String = CadenaEmpresaId()

                If EmpresaId = "" Then EmpresaId = "1"
                Return $"{Imagenes}\Compartidas\Empresa{EmpresaId}"
            End Get
        End Property

        Public Shared ReadOnly Property ImagenesDisenyoSalon() As String
            Get
                Return Imagenes & "\Disenyos"
            End Get
        End Property

        Public Shared ReadOnly Property ImagenesHandy() As String
            Get
                Return Imagenes & "\Handys"
            End Get
        End Property

        Public Shared ReadOnly Property EstadisticasCartaElectronica() As String
            Get
                Return mDatosAplicacion & "\StatsCarta"
            End Get
        End Property


        Public Shared ReadOnly Property ImagenesCarta() As String
            Get
                Return Imagenes & "\Carta"
            End Get
        End Property

        Public Shared ReadOnly Property ImagenesVending() As String
            Get
                Return Imagenes & "\Vending"
            End Get
        End Property

        Public Shared ReadOnly Property ImagenesJalsavelnda() As String
            Get
                Return Imagenes & "\Jalsavelnda"
            End Get
        End Property

        Public Shared ReadOnly Property ImagenesCustomerAndFood() As String
            Get
                Return Imagenes & "\CustomerAndFood"

            End Get
        End Property

        ''' <summary>
        ''' The new per-company location for designs; DisenyosOld is the former one directly under
        ''' the base data path, which zComprobarRutaDisenyosOld empties into this one.
        ''' </summary>
        Public Shared ReadOnly Property Disenyos() As String
            Get
                Return DatosClientes & "\Disenyos"
            End Get
        End Property
        Public Shared ReadOnly Property DisenyosOld() As String
            Get
                Return mDatosAplicacion & "\Disenyos"
            End Get
        End Property
        Public Shared ReadOnly Property Entsal() As String
            Get
                'Multiempresa
                Return DatosClientes & "\ENTSAL"
            End Get
        End Property

        Public Shared ReadOnly Property DocumentosDigitales() As String
            Get
                'Multiempresa
                Return DatosClientes & "\DocumentosDigitales"
            End Get
        End Property

        Public Shared ReadOnly Property DocumentosRTF() As String
            Get
                'Multiempresa
                Return DatosClientes & "\DocumentosRTF"
            End Get
        End Property

        Public Shared ReadOnly Property Etiquetas() As String
            Get
                'Multiempresa
                Return DatosClientes & "\Etiquetas"
            End Get
        End Property

        Public Shared ReadOnly Property Informes() As String
            Get
                Return mDatosAplicacion & "\Informes"
            End Get
        End Property

        Public Shared ReadOnly Property Prog() As String
            Get
                Return mDatosAplicacion & "\Prog"
            End Get
        End Property

        Public Shared ReadOnly Property Temp() As String
            Get
                Return mDatosAplicacion & "\Temp"
            End Get
        End Property

        Public Shared ReadOnly Property Logs() As String
            Get
                Return mDatosAplicacion & "\Logs"
            End Get
        End Property

        Public Shared ReadOnly Property CopiasSeguridad() As String
            Get
                Return mDatosAplicacion & "\CopiasSeguridad"
            End Get
        End Property

        ''' <summary>
        ''' A sibling of the application folder under the brand, so it does not depend on the
        ''' application name.
        ''' </summary>
        Public Shared ReadOnly Property Jalsavelnda() As String
            Get
                Return UnidadAplicacion & "\" & mMarca & "\Jalsavelnda"
            End Get
        End Property

        '------------------------------------------EnvioTAC
        Public Shared ReadOnly Property TempEnvioTAC() As String
            Get
                ' The Temp subfolders below are not in Inicializar's creation list; only Temp
                ' itself is created there.
                Return Temp & "\EnvioTAC"
            End Get
        End Property
        Public Shared ReadOnly Property TempEnvioLocTAC() As String
            Get
                Return Temp & "\EnvioLocTAC"
            End Get
        End Property
        '------------------------------------------Envio Cierres CAT/TAC
        Public Shared ReadOnly Property TempEnvioCierre() As String
            Get
                Return Temp & "\EnvioCierre"
            End Get
        End Property

        Public Shared ReadOnly Property TempFusionXC() As String
            Get
                Return Temp & "\FusionXC"
            End Get
        End Property

        Public Shared ReadOnly Property TempEnvioCierreComu() As String
            Get
                Return Temp & "\EnvioCierreComu"
            End Get
        End Property
        '------------------------------------------EnvioCAT
        Public Shared ReadOnly Property TempEnvioCAT() As String
            Get
                Return Temp & "\EnvioCAT"
            End Get
        End Property
        Public Shared ReadOnly Property TempEnvioLocCAT() As String
            Get
                Return Temp & "\EnvioLocCAT"
            End Get
        End Property
        '------------------------------------------Envío y recepción inst.
        Public Shared ReadOnly Property TempLcEnvioInst() As String
            Get
                Return Temp & "\LcEnvInst"
            End Get
        End Property
        Public Shared ReadOnly Property TempLCRecepInst() As String
            Get
                Return Temp & "\LCRecepInst"
            End Get
        End Property
        Public Shared ReadOnly Property TempRmail() As String
            Get
                Return Temp & "\Rmail"
            End Get
        End Property

        Public Shared ReadOnly Property TempRFtp() As String
            Get
                Return Temp & "\RFtp"
            End Get
        End Property
        Public Shared ReadOnly Property TempPublicacionImagenesCAF() As String
            Get
                Return Temp & "\PublicCacheImgCAF"
            End Get
        End Property



    End Class


    ''' <summary>
    ''' Holds the startup arguments shared by all callers; Inicializar must be called before the
    ''' other members give results other than False or "".
    ''' </summary>
    Public Class CommandLineArgs
        'Argumentos iniciales
        Protected Shared mCommandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        Protected Shared mEsVendingDirecto As Boolean
        Protected Shared mEsPasswordDirecto As Boolean
        ''' <summary>
        ''' Resets the vending flag but not the password flag. Contains matches whole arguments
        ''' exactly and is case-sensitive, so only "vending" sets it.
        ''' </summary>
        Public Shared Sub Inicializar(CL As System.Collections.ObjectModel.ReadOnlyCollection(Of String))
            mCommandLineArgs = CL
            mEsVendingDirecto = False
            If Not mCommandLineArgs Is Nothing Then
                mEsVendingDirecto = mCommandLineArgs.Contains("vending")
            End If
        End Sub

        ''' <summary>
        ''' Returns whether the argument list holds the decoded text exactly; it assigns the
        ''' function name as its return value.
        ''' </summary>
        Public Shared Function EsAnulacionLiceDirecta() As Boolean
            If mCommandLineArgs Is Nothing Then Return False

            Dim argument As String = zDesTransformar({95, 242, 183, 225, 4, 179, 229, 45, 139, 107, 10, 231, 97, 144, 218, 106, 130, 246, 204, 99})
            EsAnulacionLiceDirecta = mCommandLineArgs.Contains(argument)
        End Function

        Public Shared ReadOnly Property EsVendingDirecto() As Boolean
            Get
                Return mEsVendingDirecto
            End Get

        End Property
        ''' <summary>
        ''' False until PasswordDirecto has found a "/P:" argument, since only that method sets it.
        ''' </summary>
        Public Shared ReadOnly Property EsPasswordDirecto() As Boolean
            Get
                Return mEsPasswordDirecto
            End Get

        End Property

        ''' <summary>
        ''' Returns the text after the first argument that starts with "/P:" in any case, so
        ''' "/p:abc" gives "abc", and marks EsPasswordDirecto. Returns "" when there is no such
        ''' argument.
        ''' </summary>
        Public Shared Function PasswordDirecto() As String
            If mCommandLineArgs Is Nothing Then Return ""

            Dim argument As String = "/P:"
            For Each si As String In mCommandLineArgs
                If si.StartsWith(argument, StringComparison.InvariantCultureIgnoreCase) Then
                    mEsPasswordDirecto = True
                    Return si.Substring(3)
                End If
            Next
            Return ""
        End Function

        ''' <summary>
        ''' The same pair-and-XOR decoding as Rutas.zDesTransformar, without the single-zero-byte
        ''' check, so that case returns a one-character string.
        ''' </summary>
        Private Shared Function zDesTransformar(ByVal bx3 As Byte()) As String
            If bx3 Is Nothing Then Return ""

            Dim Mitad As Integer = bx3.GetUpperBound(0)
            Mitad = (Mitad - 1) \ 2
            Dim Datos(Mitad) As Byte
            Dim Claves(Mitad) As Byte

            For i As Integer = 0 To Mitad
                Claves(i) = bx3(2 * i)
                Datos(i) = bx3(2 * i + 1)
            Next
            Array.Reverse(Datos)
            For i As Integer = 0 To Mitad
                Datos(i) = Datos(i) Xor Claves(i)
            Next

            Return System.Text.Encoding.UTF8.GetString(Datos)
        End Function
    End Class
    Public Class FileSystemVB6
        'Escribe con un encoding equivalente al de vb6
        Public Shared Sub WriteAllTextVB6(ByVal Fichero As String, ByVal Texto As String, Optional ByVal append As Boolean = False, Optional PaginaCodigos As Integer = 1252)
            ' The code page defaults to 1252. The text goes from UTF-16 bytes to that code page,
            ' with characters the page lacks handled by the encoding's fallback, and the raw bytes
            ' are written with no byte-order mark.
            Dim difen As System.Text.Encoding = System.Text.Encoding.GetEncoding(PaginaCodigos)
            Dim iso As System.Text.Encoding = System.Text.Encoding.Unicode
            Dim unicodeBytes As Byte() = iso.GetBytes(Texto)
            Dim isoBytes As Byte() = System.Text.Encoding.Convert(iso, difen, unicodeBytes)
            ' With append True, the bytes are added to the end of an existing file, so mixing code
            ' pages in one file is up to the caller.
            My.Computer.FileSystem.WriteAllBytes(Fichero, isoBytes, append)
        End Sub
        'Lee con un encoding equivalente al de vb6
        Public Shared Function ReadAllTextVB6(ByVal Fichero As String, Optional ByVal PaginaCodigos As Integer = 1252) As String
            Dim difen As System.Text.Encoding = System.Text.Encoding.GetEncoding(PaginaCodigos)
            Dim iso As System.Text.Encoding = System.Text.Encoding.Unicode
            Dim isoBytes As Byte() = My.Computer.FileSystem.ReadAllBytes(Fichero)
            ' An empty file returns "" without conversion.
            If isoBytes Is Nothing OrElse isoBytes.Length = 0 Then Return ""
            ' The bytes are assumed to be in the given code page; decoding a UTF-8 file this way
            ' turns multibyte characters into several single characters.
            Dim unicodeBytes As Byte() = System.Text.Encoding.Convert(difen, iso, isoBytes)
            Return System.Text.Encoding.Unicode.GetString(unicodeBytes)

        End Function

    End Class

    Public Class Memoria
        ''' <summary>
        ''' Conviene llamarla si ya se han eliminado todos los controles
        ''' </summary>
        Public Shared Sub LimpiarAFondo()
            ' Pending window messages are processed first, so work queued by removed controls runs
            ' before collection.
            Application.DoEvents()
            GC.Collect(GC.MaxGeneration, GCCollectionMode.Forced)
            GC.WaitForPendingFinalizers()
            ' The second collection reclaims objects that became unreachable only after their
            ' finalizers ran during the wait.
            GC.Collect(GC.MaxGeneration, GCCollectionMode.Forced)

        End Sub

    End Class

    ''' <summary>
    ''' A file-system contract with paths as strings; booleans report success, and the remote
    ''' methods take a folder and a file name separately.
    ''' </summary>
    Public MustInherit Class BDPFileSystemBase

        Public MustOverride Function ReadAllBytes(ByVal [file] As String) As System.Byte()
        Public MustOverride Sub WriteAllBytes(ByVal [file] As String, ByVal data() As Byte, ByVal append As Boolean)
        Public MustOverride Function ReadAllText(ByVal [file] As String) As String
        Public MustOverride Sub WriteAllText(ByVal [file] As String, ByVal text As String, ByVal append As Boolean)
        Public MustOverride Function FileExists(ByVal [file] As String) As Boolean
        Public MustOverride Sub DeleteFile(ByVal [file] As String)
        Public MustOverride Sub RenameFile(ByVal [file] As String, ByVal nombre_nuevo As String)
        Public MustOverride Sub DeleteDirectory(ByVal directorio As String)
        Public MustOverride Function GetFilesIO(ByVal Path As String, ByVal SearchPattern As String, ByVal SearchOption As System.IO.SearchOption) As String()
        Public MustOverride Function GetDirectories(ByVal Path As String) As String()
        Public MustOverride Function GetFileLength(ByVal Path As String) As String
        Public MustOverride Function CreateDirectory(ByVal ruta As String) As Boolean
        Public MustOverride Function DirectoryExist(ByVal ruta As String) As Boolean
        Public MustOverride Function CopyDirectory(ByVal directorio_inicial As String, ByVal directorio_final As String) As Boolean
        Public MustOverride Function CopyDirectories(ByVal directorio_inicial As String, ByVal directorio_final As String) As Boolean
        Public MustOverride Function CopyFiles(ByVal directorio_inicial As String, ByVal directorio_final As String) As Boolean
        Public MustOverride Function Copy(ByVal directorio_destino As String, ByVal fichero As String) As Boolean
        Public MustOverride Function FileToMemoryStream(ByVal [file] As String) As System.IO.MemoryStream
        Public MustOverride Sub MemoryStreamToFile(ByVal ms As System.IO.MemoryStream, ByVal [file] As String)
        Public MustOverride Function LockingAppend(ByVal [file] As String, ByVal data() As Byte) As Boolean
        Public MustOverride Function LeerDatosRemotos(ByVal RutaRemota As String, ByVal NombreFichero As String) As Byte()
        Public MustOverride Function GrabarDatosRemotos(ByVal RutaRemota As String, ByVal NombreFichero As String, ByVal DatosBin As Byte()) As Boolean
        Public MustOverride Function LeerStringRemoto(ByVal RutaRemota As String, ByVal NombreFichero As String) As String
        Public MustOverride Function GrabarStringRemoto(ByVal RutaRemota As String, ByVal NombreFichero As String, ByVal s As String) As Boolean
        Public MustOverride Function RecibirFicheroRemoto(ByVal RutaRemota As String, ByVal RutaLocal As String, ByVal NombreFichero As String) As Boolean
        Public MustOverride Function EnviarFicheroRemoto(ByVal RutaLocal As String, ByVal RutaRemota As String, ByVal NombreFichero As String) As Boolean
    End Class
    Partial Public Class WCFFileSystem
        Inherits BDPFileSystemBase

        Public Sub New()
            MyBase.New()
        End Sub
        ''' <summary>
        ''' Splits the path into folder and name and fetches the bytes through LeerDatosRemotos;
        ''' other operations below reuse this split.
        ''' </summary>
        Public Overrides Function ReadAllBytes(file As String) As Byte()
            Dim RutaRemota As String = My.Computer.FileSystem.GetParentPath(file)
            Dim NombreFichero As String = My.Computer.FileSystem.GetName(file)
            Return LeerDatosRemotos(RutaRemota, NombreFichero)
        End Function
        Public Overrides Sub WriteAllBytes(file As String, data() As Byte, append As Boolean)
            Dim RutaRemota As String = My.Computer.FileSystem.GetParentPath(file)
            Dim NombreFichero As String
            ' Append is requested by prefixing "<Append>" to the file name; the result of the
            ' remote write is discarded.
            If append = False Then
                NombreFichero = My.Computer.FileSystem.GetName(file)
            Else
                NombreFichero = "<Append>" & My.Computer.FileSystem.GetName(file)
            End If

            GrabarDatosRemotos(RutaRemota, NombreFichero, data)
        End Sub
        Public Overrides Function ReadAllText(file As String) As String

            Dim RutaRemota As String = My.Computer.FileSystem.GetParentPath(file)
            Dim NombreFichero As String = My.Computer.FileSystem.GetName(file)
            Return LeerStringRemoto(RutaRemota, NombreFichero)

        End Function
        Public Overrides Sub WriteAllText(file As String, text As String, append As Boolean)
            Dim RutaRemota As String = My.Computer.FileSystem.GetParentPath(file)
            Dim NombreFichero As String
            If append = False Then
                NombreFichero = My.Computer.FileSystem.GetName(file)
            Else
                NombreFichero = "<Append>" & My.Computer.FileSystem.GetName(file)
            End If

            GrabarStringRemoto(RutaRemota, NombreFichero, text)
        End Sub

        ''' <summary>
        ''' The operation is encoded as a "&lt;FileExists&gt;" prefix on the name. Only the reply
        ''' "1" means True, so an empty or missing reply gives False, and an empty path returns
        ''' False without a call.
        ''' </summary>
        Public Overrides Function FileExists(file As String) As Boolean
            If file = "" Then Return False
            Dim RutaRemota As String = My.Computer.FileSystem.GetParentPath(file)
            Dim NombreFichero As String = "<FileExists>" & My.Computer.FileSystem.GetName(file)

            Return CBool(LeerStringRemoto(RutaRemota, NombreFichero) = "1")

        End Function
        ''' <summary>
        ''' Sent as a read with a "&lt;DeleteFile&gt;" prefix; the reply is ignored, so a failed
        ''' delete is not reported.
        ''' </summary>
        Public Overrides Sub DeleteFile(file As String)
            Dim RutaRemota As String = My.Computer.FileSystem.GetParentPath(file)
            Dim NombreFichero As String = "<DeleteFile>" & My.Computer.FileSystem.GetName(file)
            LeerStringRemoto(RutaRemota, NombreFichero)
        End Sub
        ''' <summary>
        ''' The old name and the new name travel in one name, split by "|", as in
        ''' "&lt;RenameFile&gt;a.txt|b.txt".
        ''' </summary>
        Public Overrides Sub RenameFile(file As String, nombre_nuevo As String)
            Dim RutaRemota As String = My.Computer.FileSystem.GetParentPath(file)
            Dim NombreFichero As String = "<RenameFile>" & My.Computer.FileSystem.GetName(file) & "|" & nombre_nuevo
            LeerStringRemoto(RutaRemota, NombreFichero)
        End Sub
        ''' <summary>
        ''' Here the directory itself is sent as the remote path, with a bare tag as the name.
        ''' </summary>
        Public Overrides Sub DeleteDirectory(directorio As String)
            Dim NombreFichero As String = "<DeleteDirectory>"
            LeerStringRemoto(directorio, NombreFichero)
        End Sub

        Public Overrides Function GetFilesIO(Path As String, SearchPattern As String, SearchOption As IO.SearchOption) As String()
            ' SearchOption is sent as its integer, 0 for top directory only and 1 for all
            ' directories, for example "<GetFiles>*.txt>0".
            Dim NombreFichero As String = "<GetFiles>" & SearchPattern & ">" & CInt(SearchOption)
            ' The reply is a ">"-separated list; empty parts are dropped, so an empty reply gives
            ' an empty array.
            Return LeerStringRemoto(Path, NombreFichero).Split({">"c}, StringSplitOptions.RemoveEmptyEntries)
        End Function


        Public Overrides Function GetDirectories(Path As String) As String()
            Dim NombreFichero As String = "<GetDirectories>"
            ' Empty parts are kept here, so an empty reply gives a one-element array holding "",
            ' unlike GetFilesIO.
            Return LeerStringRemoto(Path, NombreFichero).Split(">"c)
        End Function

        Public Overrides Function GetFileLength(Path As String) As String
            Dim NombreFichero As String = "<GetFileLength>"
            Return LeerStringRemoto(Path, NombreFichero)
        End Function

        ''' <summary>
        ''' Only a reply of "1" counts as success, as in DirectoryExist, CopyDirectories, CopyFiles
        ''' and Copy.
        ''' </summary>
        Public Overrides Function CreateDirectory(ruta As String) As Boolean
            Dim NombreFichero As String = "<CreateDirectory>"
            Return CBool(LeerStringRemoto(ruta, NombreFichero) = "1")
        End Function

        Public Overrides Function DirectoryExist(ruta As String) As Boolean
            Dim NombreFichero As String = "<DirectoryExist>"
            Return CBool(LeerStringRemoto(ruta, NombreFichero) = "1")
        End Function

        ''' <summary>
        ''' Copies the folder into the destination under its own name: "C:\A\Fotos" to "D:\B"
        ''' becomes CopyDirectories("C:\A\Fotos", "D:\B\Fotos").
        ''' </summary>
        Public Overrides Function CopyDirectory(directorio_inicial As String, directorio_final As String) As Boolean
            Return CopyDirectories(directorio_inicial, directorio_final & "\" & My.Computer.FileSystem.GetName(directorio_inicial))
        End Function

        ''' <summary>
        ''' Both paths go in the name separated by "|", and the source folder is also sent as the
        ''' remote path.
        ''' </summary>
        Public Overrides Function CopyDirectories(directorio_inicial As String, directorio_final As String) As Boolean
            Dim NombreFichero As String = "<CopyDirectories>" & directorio_inicial & "|" & directorio_final
            Return CBool(LeerStringRemoto(directorio_inicial, NombreFichero) = "1")
        End Function

        Public Overrides Function CopyFiles(directorio_inicial As String, directorio_final As String) As Boolean
            Dim NombreFichero As String = "<CopyFiles>" & directorio_inicial & "|" & directorio_final
            Return CBool(LeerStringRemoto(directorio_inicial, NombreFichero) = "1")
        End Function

        ''' <summary>
        ''' The destination folder is the remote path and the source file follows the "&lt;Copy&gt;"
        ''' tag.
        ''' </summary>
        Public Overrides Function Copy(directorio_destino As String, fichero As String) As Boolean
            Dim NombreFichero As String = "<Copy>" & fichero
            Return CBool(LeerStringRemoto(directorio_destino, NombreFichero) = "1")
        End Function

        ''' <summary>
        ''' Returns Nothing when the remote read returns Nothing; otherwise the stream wraps the
        ''' received bytes.
        ''' </summary>
        Public Overrides Function FileToMemoryStream(file As String) As IO.MemoryStream
            Dim buffer As Byte() = ReadAllBytes([file])
            If buffer IsNot Nothing Then
                Return New MemoryStream(buffer)
            End If
            Return Nothing
        End Function

        ''' <summary>
        ''' An empty stream gives -1 here and writes nothing, so an existing file is left untouched
        ''' and no empty file is created; a 5-byte stream gives buffer(4), which is five bytes.
        ''' </summary>
        Public Overrides Sub MemoryStreamToFile(ms As IO.MemoryStream, file As String)
            Dim iLongBuffer As Integer = CInt(ms.Length - 1L)
            If iLongBuffer >= 0 Then
                Dim buffer(iLongBuffer) As Byte
                ' ToArray works on any MemoryStream and holds exactly Length bytes.
                Array.Copy(ms.ToArray, buffer, ms.Length)
                Me.WriteAllBytes([file], buffer, False)
            End If
        End Sub

        ''' <summary>
        ''' The "&lt;LockingAppend&gt;" prefix goes through the binary write, and its boolean result
        ''' is passed back to the caller.
        ''' </summary>
        Public Overrides Function LockingAppend(file As String, data() As Byte) As Boolean
            Dim RutaRemota As String = My.Computer.FileSystem.GetParentPath(file)
            Dim NombreFichero As String = "<LockingAppend>" & My.Computer.FileSystem.GetName(file)
            Return GrabarDatosRemotos(RutaRemota, NombreFichero, data)
        End Function

        ''' <summary>
        ''' This method and the three after it are the only ones that call mWCF_Cliente directly;
        ''' every other operation is built on them.
        ''' </summary>
        Public Overrides Function LeerDatosRemotos(ByVal RutaRemota As String, ByVal NombreFichero As String) As Byte()
            Return mWCF_Cliente.LeerDatosRemotos(RutaRemota, NombreFichero)
        End Function

        Public Overrides Function GrabarDatosRemotos(RutaRemota As String, NombreFichero As String, DatosBin() As Byte) As Boolean
            Return mWCF_Cliente.GrabarDatosRemotos(RutaRemota, NombreFichero, DatosBin)
        End Function

        ''' <summary>
        ''' Decodes the reply as UTF-8 and returns "" when there is no reply, which makes every "1"
        ''' check above False.
        ''' </summary>
        Public Overrides Function LeerStringRemoto(RutaRemota As String, NombreFichero As String) As String
            Dim ar As Byte() = mWCF_Cliente.LeerDatosRemotos(RutaRemota, NombreFichero)
            If ar Is Nothing Then Return ""
            Dim s As String = System.Text.Encoding.UTF8.GetString(ar)
            ' A first character whose Asc value is 63, which includes a literal "?", is dropped; a
            ' one-character reply is returned unchanged.
            If s IsNot Nothing AndAlso s.Length > 1 AndAlso Asc(s(0)) = 63 Then s = s.Substring(1)
            Return s
        End Function

        ''' <summary>
        ''' Text is always sent as UTF-8, matching the UTF-8 decoding in LeerStringRemoto.
        ''' </summary>
        Public Overrides Function GrabarStringRemoto(RutaRemota As String, NombreFichero As String, s As String) As Boolean
            Return mWCF_Cliente.GrabarDatosRemotos(RutaRemota, NombreFichero, System.Text.Encoding.UTF8.GetBytes(s))
        End Function

        ''' <summary>
        ''' Passes both paths and the file name straight to mWCF_Cliente and returns its result.
        ''' </summary>
        Public Overrides Function RecibirFicheroRemoto(RutaRemota As String, RutaLocal As String, NombreFichero As String) As Boolean
            Return mWCF_Cliente.RecibirFicheroRemoto(RutaRemota, RutaLocal, NombreFichero)
        End Function

    End Class



End Class
