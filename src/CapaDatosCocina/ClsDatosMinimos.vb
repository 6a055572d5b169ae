Imports CapaUtil.zClsAplicacion
Imports CapaUtil

''' <summary>
''' Seeds the rows the monitor needs to start, and copies the default layout files.
''' </summary>
Public Class ClsDatosMinimos
    Public Shared Sub CrearDatosMinimos()


        Dim CA As New CapaUtil.zTableAdapter
        ' This runs only when the table is empty, so the new row always takes code 1.
        If CInt(CA.EjecutarEscalar("select Count(*) As exp from ConfiguracionMonitor")) < 1 Then
            Dim DtConfig As New DsConfigCocina.ConfiguracionMonitorDataTable
            Dim CAConfig As New CapaUtil.zTableAdapter
            CAConfig.Fill(DtConfig, "*", "ConfiguracionMonitor", "Codigo = 1")

            ' ToOle stores colours as BGR integers. For example, (255,255,192) becomes 0xC0FFFF,
            ' which is 12648447.
            DtConfig.AddConfiguracionMonitorRow(1, 0, False, 0, "", "", True, False, "", True, False, False, False, 0, 0, False, False, 2, 3, 0, 0, "Monitor de Cocina", False, False, False, 0, 0, 1, ColorTranslator.ToOle(Color.FromArgb(255, 255, 192)), ColorTranslator.ToOle(Color.FromArgb(255, 255, 128)), True, True, False, 0, 0, 0)
            CAConfig.Update(DtConfig)

            CAConfig.Dispose()
        End If

        ' This runs whenever fewer than nine levels exist. Only the missing default levels, gold on black,
        ' are merged with the rows already stored.
        If CInt(CA.EjecutarEscalar("select count(*) As exp from NivelPlatos")) < 9 Then
            Dim DtResultado = New DsMonitorCocina.NivelPlatosDataTable
            Dim DtNuevos As New DsMonitorCocina.NivelPlatosDataTable
            Dim CAConfig As New CapaUtil.zTableAdapter
            CAConfig.Fill(DtResultado, "*", "NivelPlatos")
            Dim i As Integer
            For i = 1 To 9
                If DtResultado.Rows.Find(i) Is Nothing Then
                    DtNuevos.AddNivelPlatosRow(i, "", ColorTranslator.ToOle(Color.Gold), ColorTranslator.ToOle(Color.Black))
                End If
            Next
            DtResultado.Merge(DtNuevos)

            CAConfig.Update(DtResultado)

            CAConfig.Dispose()
        End If

        CA.Dispose()

        'Ahora tenemos que copiar los archivos de diseño que tuviésemos en el directorio local de datos a la carpeta de diseños del cliente (si ya exixten no se copiarían, es lo bonito)
        CopiarEntreDirectorios("MON*.DIS", Rutas.DatosGenerales, Rutas.Disenyos)


    End Sub

    ''' <summary>
    ''' Copies only the files that are missing at the destination; existing files are never
    ''' overwritten. Subfolders are not searched.
    ''' </summary>
    Private Shared Sub CopiarEntreDirectorios(Patron As String, DirOrigen As String, DirDestino As String)
        Dim Ficheros() As String
        Dim ficheroDes As String
        Dim FicheroOri As String

        Ficheros = System.IO.Directory.GetFiles(DirOrigen, Patron, IO.SearchOption.TopDirectoryOnly)
        For Each FicheroOri In Ficheros
            ficheroDes = DirDestino & "\" & My.Computer.FileSystem.GetName(FicheroOri)
            If Not My.Computer.FileSystem.FileExists(ficheroDes) Then
                My.Computer.FileSystem.CopyFile(FicheroOri, ficheroDes, False)
                Try
                    'Le quito los atributos sólo lectura para no tener ningún problema
                    If (System.IO.File.GetAttributes(ficheroDes) And System.IO.FileAttributes.ReadOnly) = System.IO.FileAttributes.ReadOnly Then
                        ' Setting Normal clears every other attribute as well. A failure here is
                        ' ignored, and the file stays copied.
                        System.IO.File.SetAttributes(ficheroDes, System.IO.FileAttributes.Normal)
                    End If
                Catch ex As Exception
                    'Nada
                End Try
            End If
        Next


    End Sub


End Class
