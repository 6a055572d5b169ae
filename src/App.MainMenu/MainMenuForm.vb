' Fills the form's three menus from two sector flags, read once at construction, and the
' AppFlags.ReducedMenu flag. It also reacts to the network dropping and coming back, as reported
' through the CapaUtil.zClsPowerResume object that exists between Load and FormClosed. Both
' network callbacks first move onto the UI thread. They then share networkLock: onRedDesactivada
' shows a modal lock form and closes the menu on a Yes answer, and onRedReactivada closes that
' lock form, which releases the waiting ShowDialog.
Partial Public Class MainMenuForm
    Implements CapaUtil.zClsPowerResume.IEstadoRedListener

    ''' <summary>
    ''' Set only in New, and never changed afterwards. ApplyMenuOptions uses it to put
    ''' FirstModeOption right after MenuOption5, and secondModeEnabled does the same for
    ''' SecondModeOption.
    ''' </summary>
    Private firstModeEnabled As Boolean
    Private secondModeEnabled As Boolean
    Private lockStream As System.IO.FileStream
    Private secondScreen As SecondScreenManager
    Private Const StartupMode As String = "WEBSERVICE"
    ''' <summary>
    ''' Built in Load with this form as its argument, and disposed in FormClosed.
    ''' </summary>
    Private WithEvents powerResume As CapaUtil.zClsPowerResume
    Private powerResumeBackup As CapaUtil.zClsPowerResume

    ''' <summary>
    ''' A parameterless delegate that both network callbacks use to queue themselves again on the UI
    ''' thread through BeginInvoke.
    ''' </summary>
    Public Delegate Sub RefreshCallback()

    ''' <summary>
    ''' Not Nothing only while onRedDesactivada's lock form is open. It stops a second lock form
    ''' from opening, and it is what onRedReactivada closes.
    ''' </summary>
    Private networkLock As CapaUtil.FormBloqueoPorRed

    ''' <summary>
    ''' The mode option follows the licence's sector: the tables of a hospitality one, the
    ''' appointments of a hairdresser's.
    ''' </summary>
    Public Sub New()
        firstModeEnabled = CapaDatosProcesos.AppConfiguration.SectorHosteleria()
        secondModeEnabled = CapaDatosProcesos.AppConfiguration.SectorPeluqueria()
    End Sub

    Private Sub MainMenuForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        powerResume = New CapaUtil.zClsPowerResume(Me)
    End Sub

    Private Sub MainMenuForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        powerResume.Dispose()
    End Sub

    ''' <summary>
    ''' The network is back: the lock screen shown when it dropped closes.
    ''' </summary>
    Public Sub onRedReactivada() Implements CapaUtil.zClsPowerResume.IEstadoRedListener.onRedReactivada
        ' A report from another thread is queued on the form's thread, and this call returns
        ' without waiting for it to run.
        If InvokeRequired Then
            BeginInvoke(New RefreshCallback(AddressOf onRedReactivada))
            Return
        End If
        ' Closing the modal form ends ShowDialog with Cancel, so the menu stays open. If no lock
        ' form is open, nothing happens.
        If networkLock IsNot Nothing Then networkLock.Close()
    End Sub

    ''' <summary>
    ''' The network dropped: CapaUtil's lock screen covers the menu until it is back, and the program ends
    ''' when the user answers there that it is to end.
    ''' </summary>
    Public Sub onRedDesactivada() Implements CapaUtil.zClsPowerResume.IEstadoRedListener.onRedDesactivada
        If InvokeRequired Then
            BeginInvoke(New RefreshCallback(AddressOf onRedDesactivada))
            Return
        End If
        ' ShowDialog keeps pumping messages, so another queued drop report can arrive while the
        ' lock is showing; it returns here.
        If networkLock IsNot Nothing Then Return
        networkLock = New CapaUtil.FormBloqueoPorRed
        ' Any answer other than Yes, including the Cancel from onRedReactivada, counts as staying
        ' in the program.
        Dim Salir As Boolean = (networkLock.ShowDialog(Me) = DialogResult.Yes)
        ' Disposed and cleared before closing, so that a later drop can open a fresh lock form.
        networkLock.Dispose()
        networkLock = Nothing
        ' Closing the menu raises FormClosed, which disposes powerResume.
        If Salir Then Close()
    End Sub

    ''' <summary>
    ''' Each menu is cleared before it is filled, so repeated calls do not pile up options. Example:
    ''' hospitality sector with ReducedMenu on gives firstMenu 1, 2, 3, 4, 5, FirstModeOption, 6, 7,
    ''' 8, 10, 11, which is eleven entries with MenuOption9 left out.
    ''' </summary>
    Protected Overrides Sub ApplyMenuOptions(ByVal firstMenu As CapaUtil.zClsOpcionMenu, ByVal secondMenu As CapaUtil.zClsOpcionMenu, ByVal thirdMenu As CapaUtil.zClsOpcionMenu)
        firstMenu.LimpiarSubOpciones()
        ' ReducedMenu only affects firstMenu, where it removes MenuOption9.
        If AppFlags.ReducedMenu Then
            If firstModeEnabled Then
                firstMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {MenuOption1, MenuOption2, MenuOption3, MenuOption4, MenuOption5, FirstModeOption, MenuOption6, MenuOption7, MenuOption8, MenuOption10, MenuOption11})
            End If
            If secondModeEnabled Then
                firstMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {MenuOption1, MenuOption2, MenuOption3, MenuOption4, MenuOption5, SecondModeOption, MenuOption6, MenuOption7, MenuOption8, MenuOption10, MenuOption11})
            End If
            ' With neither sector set, the list is the same except that it has no mode option.
            If Not secondModeEnabled And Not firstModeEnabled Then
                firstMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {MenuOption1, MenuOption2, MenuOption3, MenuOption4, MenuOption5, MenuOption6, MenuOption7, MenuOption8, MenuOption10, MenuOption11})
            End If
        Else
            If firstModeEnabled Then
                firstMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {MenuOption1, MenuOption2, MenuOption3, MenuOption4, MenuOption5, FirstModeOption, MenuOption6, MenuOption7, MenuOption8, MenuOption9, MenuOption10, MenuOption11})
            End If
            If secondModeEnabled Then
                firstMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {MenuOption1, MenuOption2, MenuOption3, MenuOption4, MenuOption5, SecondModeOption, MenuOption6, MenuOption7, MenuOption8, MenuOption9, MenuOption10, MenuOption11})
            End If
            If Not secondModeEnabled And Not firstModeEnabled Then
                firstMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {MenuOption1, MenuOption2, MenuOption3, MenuOption4, MenuOption5, MenuOption6, MenuOption7, MenuOption8, MenuOption9, MenuOption10, MenuOption11})
            End If
        End If
        ' secondMenu uses its own order, 7, 10, 9, 2, 8, 6 after the mode option, and leaves out
        ' MenuOption11.
        secondMenu.LimpiarSubOpciones()
        If firstModeEnabled Then
            secondMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {MenuOption1, MenuOption3, MenuOption4, MenuOption5, FirstModeOption, MenuOption7, MenuOption10, MenuOption9, MenuOption2, MenuOption8, MenuOption6})
        End If
        If secondModeEnabled Then
            secondMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {MenuOption1, MenuOption3, MenuOption4, MenuOption5, SecondModeOption, MenuOption7, MenuOption10, MenuOption9, MenuOption2, MenuOption8, MenuOption6})
        End If
        If Not secondModeEnabled And Not firstModeEnabled Then
            secondMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {MenuOption1, MenuOption3, MenuOption4, MenuOption5, MenuOption7, MenuOption10, MenuOption9, MenuOption2, MenuOption8, MenuOption6})
        End If
        ' thirdMenu starts with HeaderOption and keeps MenuOption9 whatever ReducedMenu is.
        thirdMenu.LimpiarSubOpciones()
        If firstModeEnabled Then
            thirdMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {HeaderOption, MenuOption1, MenuOption2, MenuOption3, MenuOption4, MenuOption5, FirstModeOption, MenuOption6, MenuOption7, MenuOption8, MenuOption9, MenuOption10, MenuOption11})
        End If
        If secondModeEnabled Then
            thirdMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {HeaderOption, MenuOption1, MenuOption2, MenuOption3, MenuOption4, MenuOption5, SecondModeOption, MenuOption6, MenuOption7, MenuOption8, MenuOption9, MenuOption10, MenuOption11})
        End If
        If Not secondModeEnabled And Not firstModeEnabled Then
            thirdMenu.AddSubOpciones(New CapaUtil.zClsOpcionMenu() {HeaderOption, MenuOption1, MenuOption2, MenuOption3, MenuOption4, MenuOption5, MenuOption6, MenuOption7, MenuOption8, MenuOption9, MenuOption10, MenuOption11})
        End If
    End Sub

End Class
