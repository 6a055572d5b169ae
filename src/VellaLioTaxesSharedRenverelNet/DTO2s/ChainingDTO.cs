/*
 * Carries an installation and seller identity together with the series, number, issue date and
 * hash of the previous document.
 */
using System;

namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    public class ChainingDTO
    {
        #region Variables

        public int ID;
        public string InstallationID;
        public string SellerNIF;

        public string PreviousDocSeriesNumber;
        public string PreviousDocSeries;
        public int PreviousDocNumber;
        public DateTime PreviousDocIssueDate;
        public string PreviousDocHash;

        #endregion Variables
    }
}
