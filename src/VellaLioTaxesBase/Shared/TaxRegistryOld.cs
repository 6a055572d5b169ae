/*
 * TaxRegistryExtension holds lists of TaxRegistryOld and InfoEpigrafe, both null until set.
 * TaxRegistryOld carries XmlZipRegistry bytes, a hash, QR text, three document identifier parts
 * and cloud submission state.
 */
using System;
using System.Collections.Generic;

namespace VellaLio.Taxes.Shared
{
	[Serializable]
    public class TaxRegistryExtension
	{
		public List<TaxRegistryOld> PreviousResults { get; set; } = null;
		public List<InfoEpigrafe> InfoEpigrafes { get; set; } = null;
	}

	public class TaxRegistryOld
	{
		public byte[] XmlZipRegistry { get; set; }
		public string Hash { get; set; }
		public string QR { get; set; }

		public string DocumentIdentifier { get; set; }
		public string DocumentIdentifierSub1 { get; set; }
		public string DocumentIdentifierSub2 { get; set; }

		/// <summary>
		/// Cloud fields start as NoSyncronization with no presentation date, and their strings
		/// start empty rather than null.
		/// </summary>
		public CloudStatus CloudStatus { get; set; } = CloudStatus.NoSyncronization;
		public DateTime? CloudPresentationDate { get; set; } = null;
		public string CloudTrackingCode { get; set; } = "";
		public string CloudErrorCode { get; set; } = "";
		public string CloudErrorMessage { get; set; } = "";
		public string CloudDuplicateId { get; set; } = "";
	}
}
