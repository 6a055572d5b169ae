/*
 * Base for a forward-only cursor that keeps each record both as a typed object and as its
 * XmlDocument, exposing the current and previous pair so adjacent records can be compared.
 */
using System.Xml;

namespace VellaLio.Taxes.VeriFactu.ValidadorNO_VF
{
    public abstract class ReaderCursor<T> where T : class
    {
        protected XmlDocument previousXmlDoc;
        protected T previousRegistry;

        protected XmlDocument currentXmlDoc;
        protected T currentRegistry;

        public XmlDocument PreviousXmlDoc => previousXmlDoc;
        public T? PreviousRegistry => previousRegistry;

        public XmlDocument CurrentXmlDoc => currentXmlDoc;
        public T CurrentRegistry => currentRegistry!;

        public abstract bool ReadNext();
    }
}
