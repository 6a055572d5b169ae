' Holds a payment method's settings and exposes them read-only through IPaymentContext. Each
' short-named interface member is implemented by a property with a descriptive name. Most
' properties return a private field, while the auto-properties keep their own hidden backing
' fields.
Partial Public Class TpvPaymentOptions
  Implements IPaymentContext

#Region " DECLARACIONES "

  Private mFixedCharge As Decimal
  Private mPercentageCharge As Decimal
  Private mLabel As String
  Private mAllowsChange As Boolean
  Private mIsRecurring As Boolean

  Private mDialogs As IPosDialogs
  Private mText As String

  Private mIsSurcharged As Boolean
  Private mIsTest As Boolean

  Private mInnerContext As IPaymentContext
  Private mGatewayType As PaymentGatewayManager.TipoPasarela
  Private mValue As Decimal

  Private mTerminalConfig As PosTerminalConfig

#End Region

#Region " PROPIEDADES "

  Public ReadOnly Property FixedCharge() As Decimal Implements IPaymentContext.bccp
    Get
      Return Me.mFixedCharge
    End Get
  End Property

  Public ReadOnly Property PercentageCharge() As Decimal Implements IPaymentContext.bccq
    Get
      Return Me.mPercentageCharge
    End Get
  End Property

  ''' <summary>
  ''' Libelle para el lenguaje seleccionado
  ''' </summary>
  Public ReadOnly Property Label() As String Implements IPaymentContext.bccr
    Get
      Return Me.mLabel
    End Get
  End Property

  ''' <summary>
  ''' SpecialPaymentType, Mode2, IsEnabled, RequiresSignature and Reference2 are read-only
  ''' auto-properties. They can be assigned only in a constructor or initializer of this class, and
  ''' otherwise keep their type's default value.
  ''' </summary>
  Public ReadOnly Property SpecialPaymentType As CapaUtil.ModTiposTpv.TiposFPEspeciales Implements IPaymentContext.bccs

  Public ReadOnly Property AllowsChange() As Boolean Implements IPaymentContext.bcct
    Get
      Return Me.mAllowsChange
    End Get
  End Property

  Public ReadOnly Property IsRecurring() As Boolean Implements IPaymentContext.bccu
    Get
      Return Me.mIsRecurring
    End Get
  End Property

  Public ReadOnly Property IsSurcharged() As Boolean Implements IPaymentContext.bccv
    Get
      Return Me.mIsSurcharged
    End Get
  End Property

  Public ReadOnly Property Mode2 As IPaymentContext.PaymentMode Implements IPaymentContext.bccy

  Public ReadOnly Property IsEnabled As Boolean Implements IPaymentContext.bccw

  Public ReadOnly Property IsTest() As Boolean Implements IPaymentContext.bccx
    Get
      Return Me.mIsTest
    End Get
  End Property

  Public ReadOnly Property RequiresSignature As Boolean Implements IPaymentContext.bcda

  Public ReadOnly Property Reference2 As String Implements IPaymentContext.bccz

#End Region

End Class
