/*
 * Initializes the BDP agent with the company, store and terminal ids and then creates the
 * uploader. An exception from either step is logged as fatal, and the caller gets null.
 */
using System;
using PriraRex.BDPInterface;
using PriraRex.RENVERELInterface;
using PriraRex.Logger;
using log4net;

namespace PriraRex
{
    public static class FENVIVIADataUploaderFactory
    {
        private static readonly ILog Log = Logger.Logger.Log;
        public static INCRDataUploader CreateUploader(string companyId, string storeId, string terminalId)
        {
            try
            {
                BDPAgentLoader.InitUploader(companyId, storeId, terminalId);
                return new FENVIVIADataUploader();
            }
            catch (Exception ex)
            {
                Log.Fatal("CreateUploader failed", ex);
                return null;
            }
        }
    }
}
