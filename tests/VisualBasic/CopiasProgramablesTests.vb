Imports System.IO
Imports System.IO.Compression
Imports System.Windows.Forms
Imports CopiasProgramables
Imports Xunit

' CopiasProgramables: the scheduled-copies screen through its own controls, against the SQL Server stand-in that
' .ci/run starts (127.0.0.1:1433, the code's own login). The screen keeps its schedule in the
' program's folder; each test starts and ends without it.
Public Class CopiasProgramablesTests
    Implements IDisposable

    ''' <summary>
    ''' The schedule file sits in the folder of the assembly that contains ScheduledCopiesForm,
    ''' which is where the screen reads and writes it.
    ''' </summary>
    Private Shared ReadOnly Fichero As String = Path.Combine(Path.GetDirectoryName(GetType(ScheduledCopiesForm).Assembly.Location), "DsCopiasProg.xml")

    ''' <summary>
    ''' xUnit builds a new instance for each test, so deleting the file here and in Dispose brackets
    ''' every test. File.Delete does nothing when the file is absent.
    ''' </summary>
    Public Sub New()
        File.Delete(Fichero)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(Fichero)
    End Sub

    Private Shared Function Control(Of T As Control)(frm As Form, nombre As String) As T
        ' Find with True searches nested containers as well. Single throws when the name is
        ' missing or repeated, so a renamed control fails the test loudly.
        Return CType(frm.Controls.Find(nombre, True).Single(), T)
    End Function

    Private Shared Function Abrir() As ScheduledCopiesForm
        Dim frm As New ScheduledCopiesForm()
        frm.Show()
        ' DoEvents processes pending messages, so the form's load work has run and its controls
        ' are filled before the test reads them.
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' The stand-in's address and login, typed in the screen.
    ''' </summary>
    Private Shared Sub EscribirConexion(frm As Form)
        Control(Of TextBox)(frm, "txt_servidor").Text = "127.0.0.1,1433"
        Control(Of TextBox)(frm, "txt_instancia").Text = ""
        Control(Of TextBox)(frm, "txt_usuario").Text = "usuario"
        Control(Of TextBox)(frm, "txt_password").Text = "<password>"
    End Sub

    ''' <summary>
    ''' Clicks the button and gives the text of the message it shows, once closed (Nothing when none).
    ''' </summary>
    Private Shared Function Mensaje(boton As Button) As String
        Dim texto As String = Nothing
        ' This Windows Forms timer ticks on the UI thread inside the message loop of the modal box
        ' the click opens. It can therefore read the box's text and close it, and PerformClick
        ' returns only after the box has closed.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m As Form = Application.OpenForms.OfType(Of CapaUtil.zMsgBox)().FirstOrDefault()
                                   If m IsNot Nothing AndAlso m.Visible Then
                                       texto = m.Controls.Find("lblAviso", True).Single().Text
                                       m.Close()
                                   End If
                               End Sub
            t.Start()
            boton.PerformClick()
            t.Stop()
        End Using
        Return texto
    End Function

    Private Shared Function Horas(lista As ListBox) As String()
        ' GetItemText returns each item as the list displays it, whatever the item's type.
        Return lista.Items.Cast(Of Object).Select(Function(x) lista.GetItemText(x)).ToArray()
    End Function

    <Fact>
    Public Sub UnaHoraAnadidaADosDiasSeGuardaYOtraPantallaLaLee()
        Dim frm As ScheduledCopiesForm = Abrir()
        EscribirConexion(frm)
        Dim dias As CheckedListBox = Control(Of CheckedListBox)(frm, "chk_dias")
        ' Monday and Thursday.
        For Each dia As Integer In {0, 3}
            ' Each day is selected and checked before its hour is added. The assertions below show
            ' that "07:45" reaches only the Monday and Thursday lists.
            dias.SelectedIndex = dia
            dias.SetItemChecked(dia, True)
            Control(Of MaskedTextBox)(frm, "txt_hora").Text = "07:45"
            Control(Of Button)(frm, "btn_traspas_hora").PerformClick()
        Next
        Control(Of Button)(frm, "btn_GrabarPlantilla").PerformClick()
        frm.Close()

        ' Reopening the screen reads the schedule back from the saved file, so the checks below
        ' prove the data persisted.
        frm = Abrir()
        Assert.Equal({0, 3}, Control(Of CheckedListBox)(frm, "chk_dias").CheckedIndices.Cast(Of Integer))
        Assert.Equal({"07:45"}, Horas(Control(Of ListBox)(frm, "lt_horas_lunes")))
        Assert.Equal({"07:45"}, Horas(Control(Of ListBox)(frm, "lt_horas_jueves")))
        Assert.Empty(Horas(Control(Of ListBox)(frm, "lt_horas_martes")))
        Assert.Equal("usuario", Control(Of TextBox)(frm, "txt_usuario").Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub RealizarCopiaCopiaCadaBaseDeDatosMarcadaEnElDirectorio()
        ' A unique temporary folder keeps files from other runs out of the count checked at the
        ' end.
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "copias-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Dim frm As ScheduledCopiesForm = Abrir()
        EscribirConexion(frm)
        Control(Of TextBox)(frm, "txt_directorio").Text = carpeta
        ' Saving connects with the login typed and lists the server's databases.
        Control(Of Button)(frm, "btn_GrabarPlantilla").PerformClick()
        Dim bds As CheckedListBox = Control(Of CheckedListBox)(frm, "chk_progamas")
        Dim nombres = bds.Items.Cast(Of Object).Select(Function(x) x.ToString).ToList()
        Assert.Contains("TpvNet", nombres)
        Assert.Contains("__39", nombres)
        bds.SetItemChecked(nombres.IndexOf("TpvNet"), True)
        bds.SetItemChecked(nombres.IndexOf("__39"), True)
        Assert.Equal("Copia realizada", Mensaje(Control(Of Button)(frm, "btn_copiar")))
        frm.Close()

        ' Each copy is the backup the server wrote of that database (its tables inside), zipped.
        For Each copia In {("TpvNet", "Agencias_Transporte"), ("__39", "ConfiguracionMonitor")}
            ' Each marked database yields exactly one zip whose name starts with the database name
            ' and a dash. Single fails on none or several.
            Dim zip As String = Directory.GetFiles(carpeta, copia.Item1 & "-*.zip").Single()
            Using z As ZipArchive = ZipFile.OpenRead(zip)
                Dim bak As ZipArchiveEntry = z.Entries.Single()
                ' The zip holds one entry, named like the zip but with .bak.
                Assert.Equal(Path.GetFileNameWithoutExtension(zip) & ".bak", bak.Name)
                ' Reading as ASCII exposes the table name as plain text inside the backup, which
                ' proves the right database was copied.
                Using r As New StreamReader(bak.Open(), Text.Encoding.ASCII)
                    Assert.Contains(copia.Item2, r.ReadToEnd())
                End Using
            End Using
        Next
        ' Exactly two files means no unmarked database was copied.
        Assert.Equal(2, Directory.GetFiles(carpeta).Length)
        Directory.Delete(carpeta, True)
    End Sub

    <Fact>
    Public Sub UnaHoraMalEscritaSeRechaza()
        Dim frm As ScheduledCopiesForm = Abrir()
        ' 25:70 fits the mask's shape but is not a valid time, so adding it must be refused.
        Control(Of MaskedTextBox)(frm, "txt_hora").Text = "25:70"
        Assert.Equal("Hora incorrecta. Formato (hh:mm)", Mensaje(Control(Of Button)(frm, "btn_traspas_hora")))
        ' The refusal leaves the Monday list empty.
        Assert.Empty(Horas(Control(Of ListBox)(frm, "lt_horas_lunes")))
        frm.Close()
    End Sub

End Class
