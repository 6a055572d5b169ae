/*
 * Serves fixed demo answers for two REST routes. /version returns a hard-coded VersionInfo,
 * serialized through one shared XmlSerializer. /devices/all returns the XML document that the
 * constructor loads once from the given path.
 */
using System.Xml;
using System.Xml.Serialization;
using GALVONIA.WelraNor.CMC.REST;
using System.Net;
using GALVONIA.WelraNor.CMC.REST.Attributes;

namespace GALVONIA.WelraNor.CMC.Service
{
    [XmlRootAttribute("version")]
    public class VersionInfo
    {
        [XmlElement("driver-version")]
        public string driverVersion;
    }

    internal class CMCDemoService : RESTService
    {
        private XmlDocument _dummyData;

        public CMCDemoService(string dummyDataPath)
        {
            _dummyData = new XmlDocument();
            _dummyData.Load(dummyDataPath);
        }

        [Handler("^/version$")]
        public string GetVersion()
        {
            VersionInfo vi = new VersionInfo();
            vi.driverVersion = "1.2.3.4";

            return XmlToString(_versionInfoSerializer, vi);
        }

        [Handler("^/devices/(.+)$")]
        public object GetDeviceData(string rangeDef)
        {
            // Only the value all is served; any other text after /devices/ gets 404 Not Found.
            if (rangeDef != "all")
                throw new RESTException(HttpStatusCode.NotFound);

            return _dummyData;

        }

        private static readonly XmlSerializer _versionInfoSerializer = new XmlSerializer(typeof(VersionInfo));
    }
}
