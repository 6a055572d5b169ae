/*
 * Empty protobuf-net request message; its only state is the lazily created store for unknown
 * fields.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
  [Serializable, ProtoContract(Name = @"GetPairedBtDevicesRequest")]
  internal class GetPairedBtDevicesRequest : IExtensible
  {
    private IExtension extensionObject;
    IExtension IExtensible.GetExtensionObject(bool createIfMissing)
      => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
  }
}
