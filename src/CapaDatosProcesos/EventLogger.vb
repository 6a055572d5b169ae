Public Class EventLogger
	Private _logName As String
	''' <summary>
	''' Shared, so every EventLogger instance writes to one folder, while _logName is per instance.
	''' </summary>
	Private Shared _logFolder As String

	Public Event LogWritten As LogHandler

	Public Delegate Sub LogHandler(ByVal text As String)

	''' <summary>
	''' Members are named by number only, so the integer value is all that tells them apart. Do not
	''' renumber them.
	''' </summary>
	Public Enum ReportKind As Integer
		Option0 = 0
		Option1 = 1
		Option2 = 2
		Option3 = 3
		Option4 = 4
		Option5 = 5
		Option6 = 6
		Option7 = 7
		Option8 = 8
		Option9 = 9
		Option10 = 10
	End Enum

	Public Enum StatusKind As Integer
		Option0 = 0
		Option1 = 1
		Option2 = 2
		Option3 = 3
		Option4 = 4
		Option5 = 5
		Option6 = 6
		Option7 = 7
		Option8 = 8
		Option9 = 9
	End Enum

	Public Enum LevelKind As Integer
		Option0 = 0
		Option1 = 1
		Option2 = 2
		Option3 = 3
		Option4 = 4
		Option5 = 5
		Option6 = 6
	End Enum

	Public Enum FlagKind As Integer
		Option0 = 0
	End Enum

	Public Enum ModeKind As Integer
		Option0 = 0
		Option1 = 1
		Option2 = 2
		Option3 = 3
	End Enum

	Public Enum ToggleKind As Integer
		Option0 = 0
		Option1 = 1
	End Enum

	Public Enum PriorityKind As Integer
		Option0 = 0
		Option1 = 1
		Option2 = 2
	End Enum

	''' <summary>
	''' Report file of the import that is running; set by WriteLog, written by WriteRapportLine.
	''' </summary>
	Private Shared _rapportFile As String

	''' <summary>
	''' Starts the report of an import in fichero: later lines are added to what it holds when
	''' anyadir is True, otherwise the file is started empty.
	''' </summary>
	Public Shared Sub WriteLog(ByVal fichero As String, ByVal anyadir As Boolean)
		_rapportFile = fichero
		If anyadir OrElse String.IsNullOrEmpty(fichero) Then Return
		Try
			My.Computer.FileSystem.WriteAllText(fichero, "", False)
		Catch ex As Exception
		End Try
	End Sub

	''' <summary>
	''' Adds one line to the report started by WriteLog. A failed write never stops the import.
	''' </summary>
	Public Shared Sub WriteRapportLine(ByVal texto As String)
		If String.IsNullOrEmpty(_rapportFile) Then Return
		Try
			My.Computer.FileSystem.WriteAllText(_rapportFile, texto & vbCrLf, True)
		Catch ex As Exception
		End Try
	End Sub

	''' <summary>
	''' Adds a dated line (level, kind, message) to the day's log in carpeta, and the message alone
	''' to ficheroConsola when one is given.
	''' </summary>
	Public Shared Sub WriteLog(ByVal carpeta As String, ByVal mensaje As String, ByVal nivel As Integer, ByVal tipo As Integer, ByVal modo As Integer, ByVal ficheroConsola As String)
		Try
			My.Computer.FileSystem.WriteAllText(IO.Path.Combine(carpeta, Date.Today.ToString("yyyyMMdd") & ".log"),
				String.Format("{0:dd/MM/yyyy HH:mm:ss}|{1}|{2}|{3}|{4}{5}", Date.Now, nivel, tipo, modo, mensaje, vbCrLf), True)
			If Not String.IsNullOrEmpty(ficheroConsola) Then My.Computer.FileSystem.WriteAllText(ficheroConsola, mensaje & vbCrLf, True)
		Catch ex As Exception
		End Try
	End Sub

End Class
