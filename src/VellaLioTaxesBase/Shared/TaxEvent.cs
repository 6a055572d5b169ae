using System.Collections.Generic;
using System;
namespace VellaLio.Taxes.Shared
{
	//Debe ser idéntico a la interfaz de firma
	public enum TaxAnomalyType
	{
		IntegridadHuella 					= 1,
		IntegridadFirma 					= 2,
		IntegridadOtros 					= 3,

		CadRegAnterior	 					= 4,
		CadRegPosterior	 					= 5,
		CadRegOtros	 						= 6,

		CadHuellaPosterior					= 7,
		CadHuellaAnterior					= 8,
		CadHuellaOtros						= 9,

		CadOtros							= 10,
		FechaAnterior 						= 11,
		FechaPosterior 						= 12,

		FechaSistema 						= 13,
		FechaOtros 							= 14,
		TrazabilidadOtros					= 15,

		Otros 								= 90,
		// Members the tax model (VellaLioTaxes) names, from its newer version.
		None,
		Error,
		Firma,
		Huella,
		Huella_Firma_Error,
		Formato_Encadenamiento,
		Encadenamiento_Error,
		Encadenamiento_Datos_NoCoinciden,
		Encadenamiento_Datos_NoCoinciden_Anterior,
		Encadenamiento_Huella_Error,
		Encadenamiento_Huella_NoCoinciden,
		Encadenamiento_Huella_NoCoinciden_Anterior,
		Fechas_Posteriores_Error,
		Fechas_Posteriores_Actual_Error,
		Fechas_Posteriores_No_Coinciden,
		Fechas_Posteriores_No_Coinciden_Anterior,
		ErrorCheckHash,
		ErrorCheckPRevious,
		ErrorCheckPreviousDate,
		ErrorCheckPreviousHash,
		ErrorCheckPreviousInfo,
		HashMismatchAfterSend,
		XMLSignatureVerificationFailedAfterSend,
		NextInfoMismatchDate,
		NextInfoMismatchHash,
		PreviousDateAfterNow,
		PreviousInfoMismatchCast,
		PreviousInfoMismatchDate,
		PreviousInfoMismatchHash,
		PreviousInfoMismatchSortId,
		InvoiceIntegrityCheckFailure,
		InvoiceSignatureCheckFailure,
		InvoiceChainTraceabilityCheckFailure,
		InvoiceDateTraceabilityCheckFailure,
		EventIntegrityCheckFailure,
		EventSignatureCheckFailure,
		EventChainTraceabilityCheckFailure,
		EventDateTraceabilityCheckFailure,
		InvoiceIntegrityCheckFailureThirdParty,
		InvoiceSignatureCheckFailureThirdParty,
		InvoiceChainTraceabilityCheckFailureThirdParty,
		InvoiceDateTraceabilityCheckFailureThirdParty,
		EventIntegrityCheckFailureThirdParty,
		EventSignatureCheckFailureThirdParty,
		EventChainTraceabilityCheckFailureThirdParty,
		OtherIntegrityCheckFailure,
	}

	//Debe ser idéntico a la interfaz de firma
	public enum TaxEventType
	{
		TaxSystemOperationStart 				= 1,              //Activación del SIF en el sistema
		TaxSystemOperationEnd 					= 2,            //Desactivación del SIF en el sistema
		LaunchAnomalyDetectionInBilling 		= 3, //(S/N) //Indica S si se ha lanzado  la comprobación de integridad de la base de datos
		AnomalyDetectedInBilling				= 4,              //Solo se almacena en caso de haberse detectado alguna anomalía
		LaunchAnomalyDetectionInEvents 			= 5,   //(S/N)  //Indica S si se ha lanzado  la comprobación de la cadena del registro de eventos
		AnomalyDetectedInEvents					= 6,               //Solo se almacena en caso de haberse detectado alguna anomalía
		BackupRestoration						= 7,  //Solo se genera en caso de restauración
		ExportOfBillingRecords					= 8,     //(N/I/P)  N=No han lanzado exportación de registros de facturación  / I=Importación o inicio exportaciones / F=Fin exportaciones
		ExportOfEventRecords 					= 9,           //(N/I/P)  N=No han lanzado exportación de registros de eventos      / I=Importación o inicio exportaciones / F=Fin exportaciones
		EventSummaryLog							= 10,              //Se genera en la exportación o al menos cada fin de mes
		OtherEvents								= 90,
		// Members the tax model (VellaLioTaxes) names, from its newer version.
		Vacio,
		Sistema,
		FailedRecordRecordingAttempt,
		SoftwareUseOutsideVerifactu,
		ChildProcessStart,
		ChildProcessEnd,
		IncidentsDetectionScan,
		AnomalyInBillingRecords,
		AnomalyInEventRecords,
		BillingRecordsSummary,
		ExportEventRecords,
		ExportBillingRecords,
		Other,
		InicioControl,
		Summary,
		FinalControl,
		BackupRestored,
		AnomalyEventDetection,
		AnomalyEvent,
		AnomalyInvoicingDetection,
		AnomalyInvoicingEvent,
	}  

	public class ChainingTaxEventInfo
	{
		public TaxEventType PreviousEventType;                  //Tipo de evento, Ej: Evento derivado de lanzar la comprobación de anomalías sobre registros emitidos
		public string PreviousEventDateTimeZone;     //Fecha y hora UTC del reg de eventos anterior
		public string PreviousEventHash;          			//Huella del evento anterior
	}

	public class TaxEventInfo
	{
		public TaxEventType EventType;
		public string DateTimeZone;

		public ChainingTaxEventInfo Chaining;

		public string OtherData;                                                    //Texto libre explicando detalles de la operación


		//EventType == TaxEventType.LaunchAnomalyDetectionInBilling
		//EventType == TaxEventType.AnomalyDetectedInBilling
		//EventType == TaxEventType.LaunchAnomalyDetectionInEvents
		//EventType == TaxEventType.AnomalyDetectedInEvents
		public bool CheckHashIntegrity;
		public int CheckHashIntegrityNum;
		public bool CheckSignatureIntegrity;
		public int CheckSignatureIntegrityNum;
		public bool CheckChainTraceability;
		public int CheckChainTraceabilityNum;
		public bool CheckDateTraceability;
		public int CheckDateTraceabilityNum;

		public TaxAnomalyType AnomalyType;                                  						//TaxEventType.AnomalyDetectedInBilling                  //Tipo de anomalía detectada
		public string AnomalyOtherData = "";                                      		//TaxEventType.AnomalyDetectedInBilling                              //Texto libre explicando detalles de la operación
		public string AnomalySellerID = "";                                      			//TaxEventType.AnomalyDetectedInBilling                   //NIF del emisor de la factura del registro afectado por la anomalía
		public string AnomalyDocumentID = "";                                    			//TaxEventType.AnomalyDetectedInBilling                   //Número del documento del registro afectado por la anomalía
		public DateTime AnomalyDocumentDate;                                  //TaxEventType.AnomalyDetectedInBilling                   //Fecha del documento del registro afectado por la anomalía

		public TaxEventType AnomalyEventType;                                       //TaxEventType.AnomalyDetectedInEvents            //Tipo de evento del registro afectado por la anomalía  (NO PUEDE SER TaxEventType.AnomalyDetectedInBilling )
		public string AnomalyEventDateTimeZone;                          //TaxEventType.AnomalyDetectedInEvents            //Fecha y hora UTC del registro afectado por la anomalía
		public string AnomalyEventHash;                                     //TaxEventType.AnomalyDetectedInEvents            //Hash del registro afectado por la anomalía



		//EventType == TaxEventType.ExportOfBillingRecords
		//EventType == TaxEventType.ExportOfEventRecords
		public TaxEventInfoSummary Summary;                         //Se informa en el evento de cierre

		public int ExportNumberOfItems;                                     //Número de registros a exportar
		public bool ExportStopPreserving;                                //Indica si se está parando la salvaguarda de registros de forma intencionada
		
		public string ExportInitDateTimeZone = "";                //String because it is null in the first event
		public string ExportEndDateTimeZone = "";
																			

		//EventType == TaxEventType.ExportOfBillingRecordS
		public TaxEventType ExportEventInitType;                        //Tipo de evento que lanza la exportación
		public string ExportEventInitDateTimeZone = "";
		public string ExportEventInitHash = "";
		public TaxEventType ExportEventEndType;
		public string ExportEventEndDateTimeZone = "";
		public string ExportEventEndHash = "";

		//EventType == TaxEventType.ExportOfBillingRecordS
		public string ExportBillingInitSellerID = "";
		public string ExportBillingInitDocumentID = "";
		public DateTime ExportBillingInitDocumentDate;
		public string ExportBillingInitDocumentHash = "";

		public string ExportBillingEndSellerID = "";
		public string ExportBillingEndDocumentID = "";
		public DateTime ExportBillingEndDocumentDate;
		public string ExportBillingEndDocumentHash = "";


		public decimal ExportTotalBilling;       			 //Suma del importe de las facturas exportadas
		public decimal ExportTotalTax;      				//Suma del importe del impuesto de las facturas exportadas
	}

	public class TaxEventInfoSummary
	{
		public List<TaxEventInfoSummaryItem> EventSummaryList;        //Listado de eventos a informar en el cierre con totales por tipos de eventos
		public DateTime InitDocumentDate;
		public DateTime EndDocumentDate;

		public int NumberOfRegistries;
		
		public string InitSellerID = "";
		public string InitDocumentID = "";
		public string InitDocumentHash = "";
		public string EndSellerID = "";
		public string EndDocumentID = "";
		public string EndDocumentHash = "";

		public decimal TotalTax;       									//Suma del importe del impuesto de las facturas emitidas
		public decimal TotalBilling;      									//Suma del importe de las facturas emitidas
	}

	public class TaxEventInfoSummaryItem
	{
		public TaxEventType EventType;               												//Ej: TaxEventType.AnomalyDetectedInBilling, TaxEventType.TaxSystemOperationStart
		public int NumberOfEvents;
	}


}
