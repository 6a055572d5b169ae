/*
 * Field-less protobuf-net request; sending it needs no setup, and its encoding is empty apart from
 * any kept unknown fields.
 */
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
  [Serializable, ProtoContract(Name = @"RebootHandheldRequest")]
  internal class RebootHandheldRequest : IExtensible
  {
    private IExtension extensionObject;
    IExtension IExtensible.GetExtensionObject(bool createIfMissing)
      => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
  }
}
