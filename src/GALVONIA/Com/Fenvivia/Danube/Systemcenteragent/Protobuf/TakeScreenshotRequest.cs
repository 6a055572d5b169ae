/*
 * Protobuf message with no fields of its own, so it encodes to zero bytes unless unknown fields
 * were read into it.
 */
using System;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"TakeScreenshotRequest")]
    internal class TakeScreenshotRequest : IExtensible
    {
        /// <summary>
        /// Holds unknown fields read from the wire; Extensible creates it only when asked to.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
