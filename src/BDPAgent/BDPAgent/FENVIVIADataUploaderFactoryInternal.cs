/*
 * Builds uploaders: each CreateUploader call returns a new TransProcessor holding the given
 * company and store ids.
 */
using PriraRex.RENVERELInterface;

namespace BDPAgent
{
    public class FENVIVIADataUploaderFactoryInternal : System.MarshalByRefObject, INCRDataUploaderFactoryInternal
    {
        public INCRDataUploader CreateUploader(string companyId, string storeId, string terminalId)
        {
            // StoreId is set on the ExportAgent type, not an instance, so all uploaders share it
            // and the latest call's store id wins.
            Connectivity.ExportAgent.StoreId = storeId;
            return new TransProcessor{ CompanyId = companyId , StoreId = storeId };
        }
    }
}
