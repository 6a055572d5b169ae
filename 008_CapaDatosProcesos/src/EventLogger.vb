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

End Class
