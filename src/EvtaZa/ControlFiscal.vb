' Turns the fixed list of fiscal-control options into a group of radio buttons, reads the chosen
' code back, and wraps string reads and writes under HKEY_LOCAL_MACHINE. The shared option list is
' built once, and both the name lookup and the button setup walk it in the same order. Configurar
' must run before ControlFiscalSeleccionado_GET, because it writes the Tag codes and visibility
' that the getter reads. InfoMultiidioma holds five descriptions and returns the one for the
' installer's current language.
Imports System.Management
Imports Microsoft.Win32

Public Class ControlFiscalInstalador
    ''' <summary>
    ''' Initialised once, when the class is first used; the order of entries decides which radio
    ''' button each option lands on.
    ''' </summary>
    Private Shared ListaOpcionesCF As List(Of InfoOpcionCF) = InfoOpcionCF.GetOpciones()

    ''' <summary>
    ''' Returns the description of the first option whose Codigo equals the argument, or an empty
    ''' string when nothing matches or the scan throws: "DVF" gives "Demo Veri*factu", "XX" gives
    ''' "".
    ''' </summary>
    Public Shared Function NombreControlFiscal(ByVal codigo As String) As String
        Try
            For Each micf As InfoOpcionCF In ListaOpcionesCF
                If micf.Codigo = codigo Then Return micf.Descripcion
            Next
        Catch ex As Exception
        End Try
        Return ""
    End Function
    Public Shared Sub Configurar(ByVal AppAInstalar As InfoAplicacion, ByVal ListaRadioButtonsCF As List(Of System.Windows.Forms.RadioButton), ByVal modoDemo As Boolean)
        AppAInstalar.SetModoDemoCF(modoDemo)

        ' The stored code only decides which button starts checked; a code that matches no shown
        ' option leaves every button unchecked.
        Dim ControlFiscalInicial As String = AppAInstalar.RegistroLeerControlFiscal()
        Dim HabilitaSelector As Boolean = True

        'Primero los ocultamos todos
        For Each itemRB As System.Windows.Forms.RadioButton In ListaRadioButtonsCF
            ' Tag and Text are cleared as well as hidden, so a button left over from an earlier
            ' call carries no stale code.
            itemRB.Visible = False
            itemRB.Tag = ""
            itemRB.Text = ""
        Next

        'Luego los cargamos
        Dim Indice As Integer = 0
        For Each micf As InfoOpcionCF In ListaOpcionesCF
            ' Only options whose demo flag equals modoDemo are placed. With modoDemo False the
            ' four real options fill buttons 0 to 3; with True the three demo options fill buttons
            ' 0 to 2. The list must hold at least that many buttons, or indexing throws
            ' ArgumentOutOfRangeException.
            If micf.Esdemo = modoDemo Then
                Dim RB As System.Windows.Forms.RadioButton = ListaRadioButtonsCF(Indice)
                RB.Tag = micf.Codigo
                RB.Text = micf.Descripcion
                RB.Visible = True
                ' HabilitaSelector is never changed after being set to True, so every shown button
                ' is enabled.
                RB.Enabled = HabilitaSelector
                RB.Checked = (ControlFiscalInicial = micf.Codigo)
                Indice += 1
            End If
        Next

    End Sub
    ''' <summary>
    ''' Returns the Tag of the first visible, checked button, so it relies on Configurar having
    ''' stored the option code there. When no visible button is checked, the passed initial code
    ''' comes back unchanged.
    ''' </summary>
    Public Shared Function ControlFiscalSeleccionado_GET(ByVal ListaRadioButtons As List(Of System.Windows.Forms.RadioButton), ByVal ControlFiscalInicial As String) As String
        For Each itemRB As System.Windows.Forms.RadioButton In ListaRadioButtons
            If itemRB.Visible = False Then Continue For
            If (itemRB.Checked = True) Then
                Return itemRB.Tag.ToString
            End If
        Next
        Return ControlFiscalInicial
    End Function


    ''' <summary>
    ''' Opens the key for writing and creates it if it is missing. Returns True once the value is
    ''' stored, and False on any exception, such as missing rights to write under LocalMachine.
    ''' </summary>
    Public Shared Function RegistroEscribirString(ByVal KeyName As String, ByVal KeyValue As String, ByVal Value As String) As Boolean
        Dim regkey As RegistryKey = Nothing
        Try
            regkey = Registry.LocalMachine.OpenSubKey(KeyName, True)
            If regkey Is Nothing Then regkey = Registry.LocalMachine.CreateSubKey(KeyName)
            regkey.SetValue(KeyValue, Value, RegistryValueKind.String)
            RegistroEscribirString = True
        Catch ex As Exception
            RegistroEscribirString = False
        End Try
        ' Placed after the Try block so the key is closed whether the write succeeded or failed.
        If Not (regkey Is Nothing) Then regkey.Close()
    End Function

    ''' <summary>
    ''' Always returns DefaultValue unless a value is found. HasException is True when the key is
    ''' missing or reading throws. A key that exists but lacks the value also returns the default,
    ''' yet with HasException False.
    ''' </summary>
    Public Shared Function RegistroLeerString(ByVal KeyName As String, ByVal KeyValue As String, ByVal DefaultValue As String, ByRef HasException As Boolean) As String
        RegistroLeerString = DefaultValue
        Dim RegKey As RegistryKey = Nothing
        Try
            RegKey = Registry.LocalMachine.OpenSubKey(KeyName, False)
            If Not (RegKey Is Nothing) Then
                RegistroLeerString = CStr(RegKey.GetValue(KeyValue, DefaultValue))
                HasException = False
            Else
                HasException = True
            End If
        Catch ex As Exception
            HasException = True
        End Try
        Try
            If Not (RegKey Is Nothing) Then RegKey.Close()
        Catch ex As Exception
        End Try
    End Function

End Class

''' <summary>
''' Clase auxiliar para almacenar una descripción en varios idiomas
''' </summary>
<Serializable()> Public Class InfoMultiidioma
    Public DescripES As String = ""
    Public DescripCAT As String = ""
    Public DescripEN As String = ""
    Public DescripFR As String = ""
    Public DescripEUS As String = ""
    ''' <summary>
    ''' Picks one of the five stored texts from InstaladorConfig.Idioma; a language outside the five
    ''' cases returns an empty string.
    ''' </summary>
    Public Function Descripcion() As String
        Select Case InstaladorConfig.Idioma
            Case InstaladorConfig.TipoIdioma.Castellano
                Return DescripES
            Case InstaladorConfig.TipoIdioma.Catalan
                Return DescripCAT
            Case InstaladorConfig.TipoIdioma.Ingles
                Return DescripEN
            Case InstaladorConfig.TipoIdioma.Frances
                Return DescripFR
            Case InstaladorConfig.TipoIdioma.Euskera
                Return DescripEUS
        End Select
        Return ""
    End Function
End Class

Public Class InfoOpcionCF
    Public Codigo As String
    Public Esdemo As Boolean
    Public Descripcion As String
    Public Sub New(ByVal codigo As String, ByVal descripcion As String, ByVal esdemo As Boolean)
        Me.Codigo = codigo
        Me.Esdemo = esdemo
        Me.Descripcion = descripcion
    End Sub
    ''' <summary>
    ''' Builds a new list on every call: four non-demo options, then three demo ones. The Codigo
    ''' values are what the radio-button Tags and the stored setting are compared against.
    ''' </summary>
    Public Shared Function GetOpciones() As List(Of InfoOpcionCF)
        Dim Lista As New List(Of InfoOpcionCF)
        Lista.Add(New InfoOpcionCF("VF", "VERI*FACTU", False))
        Lista.Add(New InfoOpcionCF("TB", "TicketBAI", False))
        Lista.Add(New InfoOpcionCF("SII", "SII", False))
        Lista.Add(New InfoOpcionCF("SINCF", "Sin control fiscal (bajo responsabilidad del usuario)", False))
        Lista.Add(New InfoOpcionCF("DVF", "Demo Veri*factu", True))
        Lista.Add(New InfoOpcionCF("DTB", "Demo TicketBAI", True))
        Lista.Add(New InfoOpcionCF("DNOSIF", "Demo NO SIF", True))


        Return Lista
    End Function
End Class
