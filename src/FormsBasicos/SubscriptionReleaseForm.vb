Imports CapaUtil
Imports CapaDatos_Gestion
Imports ProcesosDatos

Public Class SubscriptionReleaseForm
  Private myForm As SubscriptionData
  Private ModoFormulario As Integer
  Private ID_Elemento As String
  Private Situacion As SubscriptionData.ReleaseState

  ''' <summary>
  ''' Omitting pSituacion leaves Situacion at the default value of ReleaseState.
  ''' </summary>
  Public Sub New(ByVal pMyForm As SubscriptionData, ByVal pModoFormulario As Integer, ByVal pID_Elemento As String, Optional ByVal pSituacion As SubscriptionData.ReleaseState = Nothing)
    ' Llamada necesaria para el diseñador.
    InitializeComponent()

    ' Registramos el formulario actual.
    myForm = pMyForm
    ' The form is registered before InicializarFormulario runs and before the fields below are set.
    ComprobarFrmRegistrado(myForm)

    ' Inicializamos el formulario.
    InicializarFormulario(pModoFormulario, pID_Elemento, False, True, False, True, CapaUtil.zClsAplicacion.CadenaAplicacion())

    ' These fields are assigned only after InicializarFormulario returns, so anything it runs sees their defaults.
    ModoFormulario = pModoFormulario
    ID_Elemento = pID_Elemento
    Situacion = pSituacion
  End Sub

  Private Sub wlT_AlCargarForm() Handles Me.Load
    ' Ajustamos los objetos del formulario.

    With PasswordEditor
      .TextAlign = HorizontalAlignment.Right
      ' 80 matches the designer MaxLength of this editor; change both together.
      .MaxLength = 80
      .PasswordChar = "*"c
    End With
    LblPassword.Text = ML(LblPassword.Text)

    With DistributorIdEditor
      .TextAlign = HorizontalAlignment.Right
      .MaxLength = 80
    End With
    DistributorIdLabel.Text = ML(DistributorIdLabel.Text)
  End Sub

  Private Sub wHM_CargarDatosFicha()
    ' Actualizamos los datos de la ficha.
  End Sub

  Private Sub wHE_ActualizarDatosFicha(ByVal pModoFormulario As Integer)
    ' Actualizamos los datos del formulario.
  End Sub
End Class
