' Declares an abstract device monitor and several payment gateway classes. MonitorBase is a
' disposable base that cannot be created directly. Subclasses supply GetDevices, StartMonitoring
' and ReleaseResources. The base holds a lock shared by all instances, string-keyed maps of
' totals, printers and printer ping status, a timer, Android configuration and work groups. Each
' gateway class implements IPaymentGateway by mapping its read-only auto-properties to the
' interface members, and keeps its settings in mostly read-only fields.
Imports CapaDatosProcesos
Imports CapaUtil
Imports CapaDatos
Imports CapaDatosProcesos.DatosCacheAndroid
Imports CapaDatosProcesos.Utilidades
Imports CapaUtil.LogOUT
Imports System.Net.NetworkInformation
Imports Newtonsoft.Json
Imports CapaUtil.Comunicaciones.TCP
Imports CapaUtil.ProtoBuf
Imports CapaPresentacion.Utilidades

Partial Public MustInherit Class MonitorBase
	Implements IDisposable

	''' <summary>
	''' Because it is Shared, one lock object serves every MonitorBase instance and subclass rather
	''' than one per monitor.
	''' </summary>
	Private Shared syncRoot As New Object
	Private counter As Integer
	''' <summary>
	''' It has the same dictionary type that GetDevices returns. Add throws on a duplicate key,
	''' while assigning through the indexer replaces the entry.
	''' </summary>
	Private totalsByKey As Dictionary(Of String, PaymentTotals)
	Private printers As Dictionary(Of String, TicketPrinter)

	''' <summary>
	''' WithEvents lets methods attach to this timer with Handles clauses. System.Timers.Timer
	''' raises Elapsed on a thread-pool thread, so handlers can overlap with other work on the
	''' instance.
	''' </summary>
	Private WithEvents printerListTimer As System.Timers.Timer

	''' <summary>
	''' This is a single typed configuration row, not a whole table, so it holds one set of Android
	''' settings.
	''' </summary>
	Private androidConfig As CapaDatos.DsConfigAndroid.Config_AndroidRow
	Private workGroups As CapaDatos.DsParametrosHandyTPV.GruposTrabajoDataTable
	Private log As CapaUtil.ILog

#Region "TimerListaImpresoras"
	''' <summary>
	''' Holds one IPStatus per string key, the status type that System.Net.NetworkInformation ping
	''' replies report; Success marks a host that answered.
	''' </summary>
	Private printerStatus As Dictionary(Of String, IPStatus)
	Private checkingPrinters As Boolean
#End Region

	''' <summary>
	''' Each subclass must return totals per string key. These MustOverride members are why
	''' MonitorBase is MustInherit.
	''' </summary>
	Public MustOverride Function GetDevices() As Dictionary(Of String, PaymentTotals)
	Public MustOverride Sub StartMonitoring()
	''' <summary>
	''' Cleanup that each subclass defines, separate from the IDisposable contract the class
	''' declares.
	''' </summary>
	Public MustOverride Sub ReleaseResources()
End Class

#Region "1verPasarela"

#Region "Clases Comunes"

Partial Public Class CashPrintGateway
	Implements IPaymentGateway
	''' <summary>
	''' Because it is ReadOnly, it can be assigned only in a constructor or field initializer of
	''' this class.
	''' </summary>
	Private ReadOnly _activationInfo As Handys.ProtoInfoActivacionPasarelaEnAndroid
	''' <summary>
	''' Three String fields share one declaration; all are ReadOnly and stay Nothing unless a
	''' constructor sets them.
	''' </summary>
	Private ReadOnly _setting1, _setting2, _setting3 As String

	''' <summary>
	''' A ReadOnly auto-property can only be set inside this class's constructor. The Implements
	''' clause binds it to bpq, so callers using IPaymentGateway reach it under that name.
	''' </summary>
	Public ReadOnly Property CustomerReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bpq
	Public ReadOnly Property MerchantReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bps
	Public ReadOnly Property Log As CapaUtil.ILog Implements IPaymentGateway.bpt
	''' <summary>
	''' It is named ActivationInfo2 here and ActivationInfo3 to ActivationInfo7 in the sibling
	''' classes, yet each implements the same bpu, so interface callers see one member.
	''' </summary>
	Public ReadOnly Property ActivationInfo2 As Handys.ProtoInfoActivacionPasarelaEnAndroid Implements IPaymentGateway.bpu
	Public ReadOnly Property GatewayType As Handys.ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid Implements IPaymentGateway.bpo
	Public ReadOnly Property PrintKeyValues As Dictionary(Of Perifericos.PrinterObserverInfo.InfoPrintKeys, String) Implements IPaymentGateway.bpv

End Class

Partial Public Class CardPrintGateway
	Implements IPaymentGateway
	''' <summary>
	''' Unlike the settings in the sibling classes, this field is not ReadOnly, so code in the class
	''' may reassign it after construction.
	''' </summary>
	Private _setting1 As String
	Private ReadOnly _activationInfo As Handys.ProtoInfoActivacionPasarelaEnAndroid

	Public ReadOnly Property CustomerReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bpq
	Public ReadOnly Property MerchantReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bps
	Public ReadOnly Property Log As CapaUtil.ILog Implements IPaymentGateway.bpt
	Public ReadOnly Property ActivationInfo3 As Handys.ProtoInfoActivacionPasarelaEnAndroid Implements IPaymentGateway.bpu
	Public ReadOnly Property GatewayType As Handys.ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid Implements IPaymentGateway.bpo
	Public ReadOnly Property PrintKeyValues As Dictionary(Of Perifericos.PrinterObserverInfo.InfoPrintKeys, String) Implements IPaymentGateway.bpv

End Class

Partial Public Class CashlessPrintGateway
	Implements IPaymentGateway
	Private ReadOnly _activationInfo As Handys.ProtoInfoActivacionPasarelaEnAndroid
	Private ReadOnly _setting1 As String

	Public ReadOnly Property CustomerReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bpq
	Public ReadOnly Property MerchantReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bps
	Public ReadOnly Property Log As CapaUtil.ILog Implements IPaymentGateway.bpt
	Public ReadOnly Property ActivationInfo4 As Handys.ProtoInfoActivacionPasarelaEnAndroid Implements IPaymentGateway.bpu
	Public ReadOnly Property GatewayType As Handys.ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid Implements IPaymentGateway.bpo
	Public ReadOnly Property PrintKeyValues As Dictionary(Of Perifericos.PrinterObserverInfo.InfoPrintKeys, String) Implements IPaymentGateway.bpv

End Class

Partial Public Class VivawalletGateway
	Implements IPaymentGateway
	''' <summary>
	''' Typed DataSet row holding this gateway's own configuration, fixed once the constructor
	''' finishes.
	''' </summary>
	Private ReadOnly _vivawalletConfig As CapaDatos.DsConfigPasarelaPago.Config_pasarelaVivawalletRow
	Private ReadOnly _activationInfo As Handys.ProtoInfoActivacionPasarelaEnAndroid

	Public ReadOnly Property CustomerReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bpq
	Public ReadOnly Property MerchantReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bps
	Public ReadOnly Property Log As CapaUtil.ILog Implements IPaymentGateway.bpt
	Public ReadOnly Property ActivationInfo5 As Handys.ProtoInfoActivacionPasarelaEnAndroid Implements IPaymentGateway.bpu
	Public ReadOnly Property GatewayType As Handys.ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid Implements IPaymentGateway.bpo
	Public ReadOnly Property PrintKeyValues As Dictionary(Of Perifericos.PrinterObserverInfo.InfoPrintKeys, String) Implements IPaymentGateway.bpv

End Class
#End Region


#Region "Clases Especificas"

Partial Public Class TicketPrintGateway
	Implements IPaymentGateway
	''' <summary>
	''' This class has one setting and no activation-info field; ActivationInfo6 keeps its value in
	''' the auto-property's own backing field.
	''' </summary>
	Private ReadOnly _setting1 As String

	Public ReadOnly Property CustomerReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bpq
	Public ReadOnly Property MerchantReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bps
	Public ReadOnly Property Log As CapaUtil.ILog Implements IPaymentGateway.bpt
	Public ReadOnly Property ActivationInfo6 As Handys.ProtoInfoActivacionPasarelaEnAndroid Implements IPaymentGateway.bpu
	Public ReadOnly Property GatewayType As Handys.ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid Implements IPaymentGateway.bpo
	Public ReadOnly Property PrintKeyValues As Dictionary(Of Perifericos.PrinterObserverInfo.InfoPrintKeys, String) Implements IPaymentGateway.bpv

End Class

Partial Public Class RefundPrintGateway
	Implements IPaymentGateway
	Private ReadOnly _setting1, _setting2 As String

	Public ReadOnly Property CustomerReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bpq
	Public ReadOnly Property MerchantReceiptPrintType As CapaDatosProcesos.PasarelasPago.Impresion.TipoImpresionUnReciboEnVenta Implements IPaymentGateway.bps
	Public ReadOnly Property Log As CapaUtil.ILog Implements IPaymentGateway.bpt
	Public ReadOnly Property ActivationInfo7 As Handys.ProtoInfoActivacionPasarelaEnAndroid Implements IPaymentGateway.bpu
	Public ReadOnly Property GatewayType As Handys.ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid Implements IPaymentGateway.bpo
	Public ReadOnly Property PrintKeyValues As Dictionary(Of Perifericos.PrinterObserverInfo.InfoPrintKeys, String) Implements IPaymentGateway.bpv
End Class
#End Region

#End Region
