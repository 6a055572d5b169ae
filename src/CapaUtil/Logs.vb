' Three ILog implementations are defined here: one appends timestamped lines to a .log file, one
' shows messages in a WinForms ListBox, and one discards them. The file logger writes nothing
' until Activar succeeds, while the list logger starts out active. In each formatted overload,
' String.Format is tried first, and the raw format text is logged when the placeholders don't
' match the arguments.
Imports System.IO

Public Class LogEnFichero
	Implements ILog
	Private ReadOnly fi As FileInfo
	Private mActivo As Boolean
	''' <summary>
	''' Shared across all instances, so rollover checks and appends are serialized even between
	''' loggers that use different files.
	''' </summary>
	Private Shared ReadOnly objbloqueo As New Object

	Public Sub New(ByVal NombreFichero As String)
		Me.New(My.Application.Info.DirectoryPath, NombreFichero, "")
	End Sub

	Public Sub New(ByVal PrefijoNombreFichero As String, ByVal SufijoNombreFichero As String)
		Me.New(My.Application.Info.DirectoryPath, PrefijoNombreFichero, SufijoNombreFichero)
	End Sub

	Public Sub New(ByVal Directorio As String, ByVal PrefijoNombreFichero As String, ByVal SufijoNombreFichero As String)
		Try
			If Not Directory.Exists(Directorio) Then Directory.CreateDirectory(Directorio)
			' The path is plain concatenation, so prefix "app" and suffix "_2" give "app_2.log".
			' If creating the folder or building the path throws, fi stays Nothing and Activar
			' never turns logging on.
			fi = New FileInfo(Directorio & "\" & PrefijoNombreFichero & SufijoNombreFichero & ".log")
		Catch ex As Exception
			fi = Nothing
		End Try
		mActivo = False
	End Sub

	Public Sub Activar() Implements ILog.Activar
		If fi IsNot Nothing Then
			If Not mActivo Then
				Try
					SyncLock objbloqueo
						fi.Refresh()
						' 4194304 bytes is 4 MiB. A larger file is deleted so the log starts empty
						' again. Size is only checked here, on activation, not on each write.
						If fi.Exists AndAlso fi.Length > 4194304 Then
							fi.Delete()
							fi.Refresh()
						End If
					End SyncLock
				Catch ex As Exception
					' If the size check or the delete throws, the logger stays inactive.
					mActivo = False
					Exit Sub
				End Try
				mActivo = True
			End If
		End If
	End Sub

	Public ReadOnly Property Activo() As Boolean Implements ILog.Activo
		Get
			Return mActivo
		End Get
	End Property

	Public Sub AnyadirMensaje(ByVal Mensaje As String) Implements ILog.AnyadirMensaje
		If mActivo Then
			Try
				SyncLock objbloqueo
					' Each call opens the file, appends one "timestamp -> message" line ending in
					' CRLF, and closes it. Write errors are swallowed.
					My.Computer.FileSystem.WriteAllText(fi.FullName, String.Format("{0} -> {1}{2}", DateTime.Now, Mensaje, vbCrLf), True)
				End SyncLock
			Catch ex As Exception
			End Try
		End If
	End Sub

	Public Sub AnyadirMensaje(ByVal format As String, ByVal ParamArray args() As Object) Implements ILog.AnyadirMensaje
		Try
			AnyadirMensaje(String.Format(format, args))
		Catch fex As FormatException
			' A FormatException, for example "{1}" with one argument, logs the format text
			' unchanged instead of propagating.
			AnyadirMensaje(format)
		End Try
	End Sub

	Public Sub Borrar() Implements ILog.Borrar
		' Only stops logging; the file's contents stay on disk.
		If fi IsNot Nothing Then Desactivar()
	End Sub

	Public Sub Desactivar() Implements ILog.Desactivar
		If mActivo Then
			mActivo = False
		End If
	End Sub

	Public Property MaxMensajes() As Integer Implements ILog.MaxMensajes
		Get
			' Always reports -1, and the setter discards any value.
			Return -1
		End Get
		Set(ByVal value As Integer)

		End Set
	End Property
End Class

Public Class LogEnLista
	Implements ILog
	Private mListaLog As ListBox
	Private mActivo As Boolean
	Private ReadOnly UltimoMensajeArriba As Boolean
	Public Sub New(ByVal pListaLog As ListBox, ByVal pUltimoMensajeArriba As Boolean)
		mListaLog = pListaLog
		mActivo = True
		UltimoMensajeArriba = pUltimoMensajeArriba
	End Sub
	Public Property MaxMensajes() As Integer = 0 Implements ILog.MaxMensajes
	Public ReadOnly Property Activo() As Boolean Implements ILog.Activo
		Get
			Return mActivo
		End Get
	End Property

	Public Sub Activar() Implements ILog.Activar
		mActivo = True
	End Sub

	Public Sub Borrar() Implements ILog.Borrar
		' Items must be changed on the thread that owns the ListBox. Invoke runs the delegate
		' there and waits for it to finish.
		If mListaLog.InvokeRequired Then
			mListaLog.Invoke(Sub()
								 mListaLog.Items.Clear()
							 End Sub)
		Else
			mListaLog.Items.Clear()
		End If
	End Sub

	Public Sub Desactivar() Implements ILog.Desactivar
		mActivo = False
	End Sub

	Public Sub AnyadirMensaje(ByVal Mensaje As String) Implements ILog.AnyadirMensaje
		' Null or empty messages add no row.
		If String.IsNullOrEmpty(Mensaje) Then Return
		If mListaLog.InvokeRequired Then
			mListaLog.Invoke(Sub()
								 ' Newest-on-top inserts at index 0 and needs no scrolling;
								 ' otherwise the row goes at the bottom and is scrolled into view.
								 If UltimoMensajeArriba Then
									 mListaLog.Items.Insert(0, Mensaje)
								 Else
									 mListaLog.Items.Add(Mensaje)
									 MostrarUltimo()
								 End If
								 mListaLog.Refresh()
							 End Sub)
		Else
			If UltimoMensajeArriba Then
				mListaLog.Items.Insert(0, Mensaje)
			Else
				mListaLog.Items.Add(Mensaje)
				MostrarUltimo()
			End If
			mListaLog.Refresh()
		End If
	End Sub

	Public Sub AnyadirMensaje(ByVal format As String, ByVal ParamArray args() As Object) Implements ILog.AnyadirMensaje
		Try
			AnyadirMensaje(String.Format(format, args))
		Catch fex As FormatException
			AnyadirMensaje(format)
		End Try
	End Sub

	Private Sub MostrarUltimo()
		Try
			If mListaLog.SelectionMode <> SelectionMode.None Then
				' Selecting the last item scrolls it into view, and ClearSelected then removes the
				' highlight. This is skipped under SelectionMode.None, where setting SelectedIndex
				' throws.
				mListaLog.SelectedIndex = mListaLog.Items.Count - 1
				mListaLog.ClearSelected()
			End If
		Catch ex As Exception
		End Try
	End Sub
End Class

''' <summary>
''' Null-object logger: accepts every call, does nothing, and always reports itself inactive.
''' </summary>
Public Class LogEnNULL
	Implements ILog
	Public Sub Activar() Implements ILog.Activar
	End Sub

	Public ReadOnly Property Activo() As Boolean Implements ILog.Activo
		Get
			Return False
		End Get
	End Property

	Public Sub AnyadirMensaje(ByVal Mensaje As String) Implements ILog.AnyadirMensaje
	End Sub

	Public Sub AnyadirMensaje(ByVal format As String, ByVal ParamArray args() As Object) Implements ILog.AnyadirMensaje
		Try
			AnyadirMensaje(String.Format(format, args))
		Catch fex As FormatException
			AnyadirMensaje(format)
		End Try
	End Sub

	Public Sub Borrar() Implements ILog.Borrar
	End Sub

	Public Sub Desactivar() Implements ILog.Desactivar
	End Sub

	Public Property MaxMensajes() As Integer Implements ILog.MaxMensajes
End Class
