''' <summary>
''' Lets the user pick a salon by listing the remote designs folder's "Salon*.DIS" files and
''' returning the chosen number. Load fills the Lineal list with a translated label plus the part of
''' each file name between "Salon" and the first dot. A click parses that number back from the item,
''' stores it for zSalonSeleccion and closes with OK, while Escape or Funcion1 close with Cancel and
''' leave it at 0.
''' </summary>
Public Class FormSeleccionDisenyosSalon
    Inherits FormBaseVisualConPie

    Private mSalonSeleccionado As Integer = 0

#Region "Constructor"
    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        TraducirFormulario()
    End Sub
#End Region

    Public ReadOnly Property zSalonSeleccion() As Integer
        Get
            Return mSalonSeleccionado
        End Get
    End Property

    Private Sub FormSeleccionDisenyosSalon_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.DialogResult = DialogResult.Cancel
                Me.Close()
        End Select
    End Sub

    Private Sub FormSeleccionDisenyosSalon_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim aFicheros() As String = zClsAplicacion.RemoteFileSystem().GetFilesIO(zClsAplicacion.Rutas.Disenyos, "Salon*.DIS", System.IO.SearchOption.TopDirectoryOnly)
        For Each item In aFicheros
            ' Skips past the last backslash plus the five letters of "Salon", so "...\Salon12.DIS"
            ' gives "12.DIS" and the next line keeps "12".
            Dim aFicheroRemoto = item.Substring(item.LastIndexOf("\") + 1 + 5)
            Dim strSalon As String = aFicheroRemoto.Substring(0, aFicheroRemoto.IndexOf("."c))

            Lineal.Items.Add(Traducs.Traducs.Traduc(7196) & " " & strSalon)
        Next

    End Sub

    Private Sub Lineal_Click(sender As Object, e As EventArgs) Handles Lineal.Click

        If Lineal.SelectedItem IsNot Nothing Then


            Dim strSalon As String = Lineal.SelectedItem.ToString
            Dim iSalon As Integer

            ' The substring keeps the leading space, which TryParse accepts; any other non-numeric
            ' text leaves the form open.
            If Integer.TryParse(strSalon.Substring(strSalon.IndexOf(" "c)), iSalon) Then

                Me.DialogResult = Windows.Forms.DialogResult.OK
                mSalonSeleccionado = iSalon
                Me.Close()

            End If

        End If

    End Sub

    Private Sub Funcion1_Click(sender As Object, e As EventArgs) Handles Funcion1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Needs the controls built by InitializeComponent, so the constructor calls it afterwards.
    ''' </summary>
    Protected Sub TraducirFormulario()
        Me.Label2.Text = Traducs.Traducs.Traduc(7186)


        'Diseños
        Me.Text = Traducs.Traducs.Traduc(2409).ToUpper


        Me.Funcion1.Text = Traducs.Traducs.Traduc(608) 'Salir    
    End Sub
End Class
