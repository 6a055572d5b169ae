Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO.Compression
Imports Syncfusion.Licensing
Public Class ScheduledCopiesForm


    ''' <summary>
    ''' Declared WithEvents so the Estado_Copia progress messages it raises during CopiarBD reach
    ''' SqlTools_Estado_Copia.
    ''' </summary>
    Private WithEvents SqlTools As CapaUtil.zClsHerramientasSQL
    Private ReadOnly Helper As SqlHelper
    ''' <summary>
    ''' Filled from the server boxes only by ConnectServer. MakeCopies reads its master connection
    ''' string, so copies go to the server last connected, not to whatever has been typed since.
    ''' </summary>
    Private Connection As New CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL
    Private ReadOnly BasePath As String
    ''' <summary>
    ''' Set only by LoadCopyButton_Click. Listing, unzipping and deleting copies all work in this
    ''' folder, not in the text box, until the load button is clicked again.
    ''' </summary>
    Private CurrentPath As String
    ''' <summary>
    ''' Holds the single settings row in CP and one hours table per weekday, read from and written
    ''' to SettingsFile as a whole.
    ''' </summary>
    Private CopiesData As CopiasProgramables.DsCopiasProg
    ''' <summary>
    ''' Hours table of the day selected in WeekDaysList, so AddHourButton_Click adds to the day on
    ''' screen.
    ''' </summary>
    Private ScheduleTable As DataTable
    ''' <summary>
    ''' Names of the checked databases, filled again at the start of each MakeCopies pass.
    ''' </summary>
    Private ReadOnly PendingItems As New Generic.List(Of String)
    Private ReadOnly LockObject As Object

    ''' <summary>
    ''' Values under this Run key start their program when the user logs on to Windows.
    ''' </summary>
    Const RunKeyPath = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
    ''' <summary>
    ''' Renaming this value leaves entries already written under the old name in place.
    ''' </summary>
    Const RunValueName As String = "CopiasProgramadasBRADETO"

    ''' <summary>
    ''' Opened for writing in New and kept open for the form's lifetime, so the check box can set or
    ''' delete the value at any time.
    ''' </summary>
    Private RunKey As Microsoft.Win32.RegistryKey
    ''' <summary>
    ''' True while MakeCopies runs, so a timer tick or button click during a pass doesn't start a
    ''' second one.
    ''' </summary>
    Private IsRunning As Boolean
    ''' <summary>
    ''' Minute of the day, 0 to 1439, or -1 before the first tick.
    ''' </summary>
    Private Counter As Integer

    ''' <summary>
    ''' The days in WeekDaysList's order. Each names its flag column in CP and its hours table
    ''' CP_Horas_(day) in CopiesData.
    ''' </summary>
    Private Shared ReadOnly WeekDays As String() = {"Lunes", "Martes", "Miercoles", "Jueves", "Viernes", "Sabado", "Domingo"}

    Public Sub New()
        InitializeComponent()
        BasePath = My.Application.Info.DirectoryPath
        SqlTools = New CapaUtil.zClsHerramientasSQL
        CopiesData = New CopiasProgramables.DsCopiasProg
        ' Each day's list shows its hours table, in time order.
        For i As Integer = 0 To 6
            HoursTable(i).DefaultView.Sort = "Hora"
            HoursList(i).DataSource = HoursTable(i)
            HoursList(i).DisplayMember = "Hora"
        Next
        ' CreateSubKey creates the key if it is absent and returns it writable.
        RunKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RunKeyPath)
    End Sub

    ''' <summary>
    ''' The schedule file: DsCopiasProg as XML in the program's folder.
    ''' </summary>
    Private ReadOnly Property SettingsFile As String
        Get
            ' Kept next to the executable, so the same schedule is read however the program is
            ' started.
            Return IO.Path.Combine(BasePath, "DsCopiasProg.xml")
        End Get
    End Property

    ''' <summary>
    ''' Index 0 is Monday, as in WeekDays. An index outside 0 to 6 throws IndexOutOfRangeException.
    ''' </summary>
    Private Function HoursTable(day As Integer) As DataTable
        Return CopiesData.Tables("CP_Horas_" & WeekDays(day))
    End Function

    Private Function HoursList(day As Integer) As ListBox
        ' Builds the seven lists in Monday-first order on each call and returns the one at the
        ' day's index.
        Return {MondayHoursList, TuesdayHoursList, WednesdayHoursList, ThursdayHoursList, FridayHoursList, SaturdayHoursList, SundayHoursList}(day)
    End Function

    Private Sub ScheduledCopiesForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The box follows the registry, not the settings file. If this changes its state,
        ' CheckedChanged runs and writes or deletes the value again.
        RunAtStartupCheckBox.Checked = RunKey.GetValue(RunValueName) IsNot Nothing
        If IO.File.Exists(SettingsFile) Then
            CopiesData.ReadXml(SettingsFile)
            ' Marks the loaded rows unchanged, so they count as the saved state.
            CopiesData.AcceptChanges()
        End If
        ' Without a saved row there is nothing to show. ConnectServer also reads CP(0) for the
        ' saved databases, so it must not run before a row exists.
        If CopiesData.CP.Count > 0 Then
            ShowSettings(CopiesData.CP(0))
            ConnectServer()
        End If
        ' Selecting the first day runs SelectedIndexChanged, which shows Monday's list and sets
        ' ScheduleTable before any hour button can be used.
        WeekDaysList.SelectedIndex = 0
        ' No minute has been checked yet.
        Counter = -1
        ' Ticks every second, while the handler acts once per minute. The short interval keeps a
        ' minute from being missed.
        ScheduleTimer.Interval = 1000
        ScheduleTimer.Start()
    End Sub

    Private Sub ShowSettings(settings As DsCopiasProg.CPRow)
        ServerTextBox.Text = settings.Servidor
        InstanceTextBox.Text = settings.Instancia
        UserTextBox.Text = settings.Usuario
        PasswordTextBox.Text = settings.Password
        CopyDirectoryTextBox.Text = settings.Directorio
        ' Both folder boxes start from the one saved Directorio. Only the copy folder box is saved
        ' back.
        CopiesDirectoryTextBox.Text = settings.Directorio
        SendToFtpCheckBox.Checked = settings.EnviarFTP
        FtpUserTextBox.Text = settings.UsuarioFTP
        FtpPasswordTextBox.Text = settings.PasswordFTP
        FtpServerTextBox.Text = settings.ServidorFTP
        FtpDirectoryTextBox.Text = settings.DirectorioFTP
        For i As Integer = 0 To 6
            ' Each day's flag column is reached by name through WeekDays. The value must not be
            ' DBNull, which CBool can't convert.
            WeekDaysList.SetItemChecked(i, CBool(settings(WeekDays(i))))
        Next
    End Sub

    ''' <summary>
    ''' Connects with the server, instance and SQL login typed in the screen and lists that
    ''' server's databases, the saved ones checked. The list stays empty when the server can't be
    ''' reached.
    ''' </summary>
    Private Sub ConnectServer()
        Connection.TipoConexionDatos = CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.SQLServer
        Connection.Maquina = ServerTextBox.Text
        Connection.Instancia = InstanceTextBox.Text
        Connection.Usuario = UserTextBox.Text
        Connection.Password = PasswordTextBox.Text
        ' Cleared before the query, so a failed connection doesn't leave the previous server's
        ' databases on screen.
        DatabasesList.Items.Clear()
        Dim databases As DataTable = CapaUtil.zClsHerramientasSQL.Obtener_InfoServer(Connection)
        If databases Is Nothing Then Exit Sub
        ' Saved names are joined by ';' in BasesDatos. A server database is checked only when its
        ' name matches a saved one exactly, with case. For example, "Ventas;Nominas" checks just
        ' those two.
        Dim saved As String() = CopiesData.CP(0).BasesDatos.Split(";"c)
        For Each row As DataRow In databases.Rows
            DatabasesList.Items.Add(row("name"), saved.Contains(row("name").ToString))
        Next
    End Sub

    Private Sub SaveTemplateButton_Click(sender As Object, e As EventArgs) Handles SaveTemplateButton.Click
        ' The first save adds the single settings row. Later saves overwrite CP(0).
        If CopiesData.CP.Count = 0 Then CopiesData.CP.AddCPRow(CopiesData.CP.NewCPRow)
        Dim settings As DsCopiasProg.CPRow = CopiesData.CP(0)
        settings.Servidor = ServerTextBox.Text
        settings.Instancia = InstanceTextBox.Text
        settings.Usuario = UserTextBox.Text
        settings.Password = PasswordTextBox.Text
        settings.Directorio = CopyDirectoryTextBox.Text
        settings.EnviarFTP = SendToFtpCheckBox.Checked
        settings.UsuarioFTP = FtpUserTextBox.Text
        settings.PasswordFTP = FtpPasswordTextBox.Text
        settings.ServidorFTP = FtpServerTextBox.Text
        settings.DirectorioFTP = FtpDirectoryTextBox.Text
        ' Joined with ';', the form ConnectServer splits back. Checked items A and B give "A;B".
        ' With nothing checked the result is "".
        settings.BasesDatos = String.Join(";", DatabasesList.CheckedItems.Cast(Of Object))
        For i As Integer = 0 To 6
            settings(WeekDays(i)) = WeekDaysList.GetItemChecked(i)
        Next
        ' Writes the whole dataset, every day's hours tables included, so added or removed hours
        ' are kept only when this button is used.
        CopiesData.WriteXml(SettingsFile)
        CopiesData.AcceptChanges()
        ' Reconnecting with the stored values updates Connection and rebuilds the list from what
        ' was just saved.
        ConnectServer()
    End Sub

    ''' <summary>
    ''' The selected day's hours list is shown; the hour buttons work on its table.
    ''' </summary>
    Private Sub WeekDaysList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles WeekDaysList.SelectedIndexChanged
        If WeekDaysList.SelectedIndex < 0 Then Exit Sub
        For i As Integer = 0 To 6
            ' Only the selected day's list is visible. The others stay bound to their own tables.
            HoursList(i).Visible = (i = WeekDaysList.SelectedIndex)
        Next
        ScheduleTable = HoursTable(WeekDaysList.SelectedIndex)
    End Sub

    Private Sub AddHourButton_Click(sender As Object, e As EventArgs) Handles AddHourButton.Click
        ' The box's mask and validating type (a Date, parsed from its text) are the check: an
        ' incomplete or impossible time, such as 25:70, is refused.
        Dim hour As Date
        If Not HourMaskedTextBox.MaskCompleted OrElse Not Date.TryParse(HourMaskedTextBox.Text, hour) Then
            CapaUtil.zInterCU.MessageBoxOk("Hora incorrecta. Formato (hh:mm)", MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Zero-padded 24-hour text is the same form the timer passes to Rows.Find, so a scheduled
        ' hour matches only when its text is identical.
        Dim hourText As String = hour.ToString("HH:mm")
        ' Find needs Hora to be the table's primary key. Skipping a found hour keeps each hour
        ' once per day.
        If ScheduleTable.Rows.Find(hourText) Is Nothing Then ScheduleTable.Rows.Add(hourText)
        HourMaskedTextBox.Clear()
    End Sub

    Private Sub RemoveHourButton_Click(sender As Object, e As EventArgs) Handles RemoveHourButton.Click
        Dim selected = TryCast(HoursList(WeekDaysList.SelectedIndex).SelectedItem, DataRowView)
        ' Delete marks the row deleted, so the bound view drops it. The change is written to the
        ' file only by the next save.
        If selected IsNot Nothing Then selected.Row.Delete()
    End Sub

    ''' <summary>
    ''' Once a minute: when the day is checked and the minute is one of its hours, the copies are
    ''' made. Counter keeps the minute of the day last checked.
    ''' </summary>
    Private Sub ScheduleTimer_Tick(sender As Object, e As EventArgs) Handles ScheduleTimer.Tick
        Dim now As Date = Date.Now
        ' For example, 14:35 gives 14*60+35 = 875.
        Dim minute As Integer = now.Hour * 60 + now.Minute
        ' Later ticks within the same minute stop here, so each scheduled hour starts at most one
        ' pass.
        If minute = Counter Then Exit Sub
        Counter = minute
        ' The list starts on Monday.
        Dim day As Integer = (CInt(now.DayOfWeek) + 6) Mod 7
        ' Reads the check box on screen, not the saved row, so a day checked but not yet saved
        ' already counts. The error text MakeCopies returns isn't shown here.
        If WeekDaysList.GetItemChecked(day) AndAlso HoursTable(day).Rows.Find(now.ToString("HH:mm")) IsNot Nothing Then
            MakeCopies()
        End If
    End Sub

    Private Sub RunCopyButton_Click(sender As Object, e As EventArgs) Handles RunCopyButton.Click
        If DatabasesList.CheckedItems.Count = 0 Then
            CapaUtil.zInterCU.MessageBoxOk("No hay bases de datos seleccionadas", MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Only the button makes these checks. A scheduled run goes straight to MakeCopies.
        If Not IO.Directory.Exists(CopyDirectoryTextBox.Text) Then
            CapaUtil.zInterCU.MessageBoxOk("El directorio de copia no existe", MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim result As String = MakeCopies()
        ' An empty result means every database was copied, compressed and, when asked, uploaded.
        If result = "" Then
            CapaUtil.zInterCU.MessageBoxOk("Copia realizada", MessageBoxIcon.Information)
        Else
            CapaUtil.zInterCU.MessageBoxOk(result, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Copies each checked database into the copy folder as name-yyyyMMdd-HHmmss.zip (the backup
    ''' SqlTools makes, compressed) and sends it to the FTP server when that is checked. Returns ""
    ''' or one line for each database that failed.
    ''' </summary>
    Private Function MakeCopies() As String
        ' A call made during a pass returns "" at once without copying anything.
        If IsRunning Then Return ""
        IsRunning = True
        Dim errors As String = ""
        ' Taking the names first fixes this pass's databases, even if the checks change while it
        ' runs.
        PendingItems.Clear()
        For Each database As Object In DatabasesList.CheckedItems
            PendingItems.Add(database.ToString)
        Next
        ' One stamp for the whole pass, so all databases copied together share the same suffix.
        Dim stamp As String = "-" & Date.Now.ToString("yyyyMMdd-HHmmss")
        For Each database As String In PendingItems
            ' CopiarBD turns the folder into the backup's full path.
            Dim path As String = CopyDirectoryTextBox.Text
            Dim result As String = SqlTools.CopiarBD(database, Connection.CadenaConexionMaster, path, database & stamp)
            ' Each step runs only when the one before it returned "". The first error met becomes
            ' that database's line.
            If result = "" Then result = Compress(path)
            ' The zip path is derived from the backup path the same way Compress names it.
            If result = "" AndAlso SendToFtpCheckBox.Checked Then result = UploadFtp(IO.Path.ChangeExtension(path, ".zip"))
            If result <> "" Then errors &= database & ": " & result & vbNewLine
        Next
        ' Hides the label that SqlTools_Estado_Copia made visible.
        ProcessLabel.Visible = False
        IsRunning = False
        Return errors
    End Function

    Private Function Compress(backup As String) As String
        Try
            ' ZipArchiveMode.Create fails when the zip already exists. The exception skips the
            ' delete, so the backup stays and the message is returned.
            Using zip As ZipArchive = ZipFile.Open(IO.Path.ChangeExtension(backup, ".zip"), ZipArchiveMode.Create)
                ' The entry holds only the backup's file name, so it extracts straight into the
                ' target folder.
                zip.CreateEntryFromFile(backup, IO.Path.GetFileName(backup))
            End Using
            ' Runs only after End Using has closed the zip, so a failed compression never loses
            ' the backup.
            IO.File.Delete(backup)
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Private Sub SqlTools_Estado_Copia(estado As String) Handles SqlTools.Estado_Copia
        ProcessLabel.Visible = True
        ProcessLabel.Text = estado
        ' Forces a repaint so the new status shows before control returns to the copy.
        Me.Refresh()
    End Sub

    Private Function FtpRequest(file As String, method As String) As Net.FtpWebRequest
        Dim folder As String = FtpDirectoryTextBox.Text.Trim("/"c)
        Dim request = CType(Net.WebRequest.Create("ftp://" & FtpServerTextBox.Text & "/" & If(folder = "", "", folder & "/") & file), Net.FtpWebRequest)
        request.Method = method
        request.Credentials = New Net.NetworkCredential(FtpUserTextBox.Text, FtpPasswordTextBox.Text)
        Return request
    End Function

    Private Function UploadFtp(file As String) As String
        Try
            Dim request As Net.FtpWebRequest = FtpRequest(IO.Path.GetFileName(file), Net.WebRequestMethods.Ftp.UploadFile)
            ' Closing both streams at End Using ends the data transfer before the response is
            ' read.
            Using source As IO.Stream = IO.File.OpenRead(file), target As IO.Stream = request.GetRequestStream()
                source.CopyTo(target)
            End Using
            ' GetResponse waits for the server's final reply and throws if the upload was refused.
            request.GetResponse().Close()
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Private Sub TestFtpButton_Click(sender As Object, e As EventArgs) Handles TestFtpButton.Click
        Try
            ' Lists the configured folder, an empty file name giving the folder URL, only to prove
            ' that server, folder and credentials work. The listing is discarded.
            FtpRequest("", Net.WebRequestMethods.Ftp.ListDirectory).GetResponse().Close()
            CapaUtil.zInterCU.MessageBoxOk("Conexión FTP correcta", MessageBoxIcon.Information)
        Catch ex As Exception
            CapaUtil.zInterCU.MessageBoxOk("Error de conexión FTP: " & ex.Message, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BrowseDirectoryButton_Click(sender As Object, e As EventArgs) Handles BrowseDirectoryButton.Click
        If FolderDialog.ShowDialog = DialogResult.OK Then CopyDirectoryTextBox.Text = FolderDialog.SelectedPath
    End Sub

    Private Sub BrowseCopiesButton_Click(sender As Object, e As EventArgs) Handles BrowseCopiesButton.Click
        If FolderDialog.ShowDialog = DialogResult.OK Then CopiesDirectoryTextBox.Text = FolderDialog.SelectedPath
    End Sub

    ''' <summary>
    ''' Lists the copies (.zip) in the copies folder, the folder the other copy buttons then work
    ''' in.
    ''' </summary>
    Private Sub LoadCopyButton_Click(sender As Object, e As EventArgs) Handles LoadCopyButton.Click
        If Not IO.Directory.Exists(CopiesDirectoryTextBox.Text) Then
            CapaUtil.zInterCU.MessageBoxOk("El directorio de copia no existe", MessageBoxIcon.Information)
            Exit Sub
        End If
        CurrentPath = CopiesDirectoryTextBox.Text
        LoadCopies()
    End Sub

    Private Sub LoadCopies()
        CopiesList.Items.Clear()
        ' Sorted by full path. The fixed-width stamp puts each database's copies in time order.
        For Each file As String In IO.Directory.GetFiles(CurrentPath, "*.zip").OrderBy(Function(f) f)
            CopiesList.Items.Add(IO.Path.GetFileName(file))
        Next
    End Sub

    Private Sub UnzipButton_Click(sender As Object, e As EventArgs) Handles UnzipButton.Click
        Dim errors As String = ""
        For Each copy As Object In CopiesList.CheckedItems
            Try
                ' Extracts beside the zips. A file that already exists there makes that copy fail,
                ' and its error is collected while the other copies go on.
                ZipFile.ExtractToDirectory(IO.Path.Combine(CurrentPath, copy.ToString), CurrentPath)
            Catch ex As Exception
                errors &= copy.ToString & ": " & ex.Message & vbNewLine
            End Try
        Next
        If errors <> "" Then CapaUtil.zInterCU.MessageBoxOk(errors, MessageBoxIcon.Error)
    End Sub

    Private Sub DeleteCopyButton_Click(sender As Object, e As EventArgs) Handles DeleteCopyButton.Click
        If CopiesList.CheckedItems.Count = 0 Then Exit Sub
        ' File.Delete removes files permanently, so the user confirms first.
        If CapaUtil.zInterCU.MessageBoxQuestion("¿Eliminar las copias seleccionadas?") <> DialogResult.Yes Then Exit Sub
        For Each copy As Object In CopiesList.CheckedItems
            IO.File.Delete(IO.Path.Combine(CurrentPath, copy.ToString))
        Next
        ' Reloads the list so it shows the folder as it now is.
        LoadCopies()
    End Sub

    ''' <summary>
    ''' The program starts at logon while its value stands under the Run key.
    ''' </summary>
    Private Sub RunAtStartupCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles RunAtStartupCheckBox.CheckedChanged
        If RunAtStartupCheckBox.Checked Then
            ' Stores the current executable path. If the program is moved, the value points to the
            ' old place until the box is checked again.
            RunKey.SetValue(RunValueName, Application.ExecutablePath)
        Else
            ' False keeps DeleteValue from throwing when the value is already absent.
            RunKey.DeleteValue(RunValueName, False)
        End If
    End Sub

    Private Sub AdvancedOptionsCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles AdvancedOptionsCheckBox.CheckedChanged
        ConnectionStringGroup.Visible = AdvancedOptionsCheckBox.Checked
    End Sub

    Private Sub HideButton_Click(sender As Object, e As EventArgs) Handles HideButton.Click
        ' Hiding keeps the form and its timer alive, so scheduled copies still run. A double click
        ' on the tray icon shows the form again.
        Me.Hide()
    End Sub

    Private Sub TrayIcon_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles TrayIcon.MouseDoubleClick
        Me.Show()
        Me.Activate()
    End Sub

    Private Sub CloseAndExitButton_Click(sender As Object, e As EventArgs) Handles CloseAndExitButton.Click, ExitMenuItem.Click
        ' Both the button and the exit menu item close the form. Unlike Hide, this ends the form
        ' and its timer.
        Me.Close()
    End Sub

End Class
