using BDPAgent.BDPInterface;

namespace BDPAgent
{
    public static class FENVIVIADataUploaderFactory
    {
        public static INCRDataUploader CreateUploader(string companyId, string storeId)
        {
            Connectivity.ExportAgent.StoreId = storeId;
            Connectivity.ExportAgent.Start();
            return new TransProcessor{ CompanyId = companyId , StoreId = storeId };
        }
    }
}
