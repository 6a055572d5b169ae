namespace VellaLio.Taxes
{
	public enum CloudStatus
	{
		NoSyncronization = 0,

		//Factura Inicial / Alta registro (SOAP Error General, SOAP Error 2xxx, Error 4xxx )
		InitialRecordAccepted = 1,
		InitialRecordAcceptedWithErrors = 2,
		InitialRecordRefused = 3,

		//Factura Correctiva / Modificar registro (SOAP Error General, SOAP Error 3xxx, Error 4xxx )
		CorrectionAccepted = 4,
		CorrectionAcceptedWithErrors = 5,
		CorrectionRefused =  6,

		//Borrar registro
		Deleted = 7,

		Saved = 8,
		Duplicated = 9,
		// Members the tax model (VellaLioTaxes) names, from its newer version.
		NotApplicable,
		Unsent,
		Sent,
		SentPartial,
		SentError,
		Copy,
		CopyPartial,
		CopyError,
		StatusAcceptedDuplicadaTime,
		StatusCorrregido,
		AwaitingToSend,
		ErrorDataTransfer,
		ErrorConnection,
		ErrorPredictableDataValidation,
		ErrorDataValidation,
		ErrorHuella,
		ErrorErrorOtroType,
	}
}
