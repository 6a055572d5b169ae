/*
 * Generic request: an Activity string (field 1), an int What (field 2) and a repeated list of
 * KeyValuePair entries (field 3), each entry written as its own length-delimited submessage.
 * SendGenericResponse uses the same What and kvp tags, with a Result in place of Activity.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Xml.Serialization;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{    
    [Serializable, ProtoContract(Name=@"SendGenericRequest")]
    internal class SendGenericRequest : IExtensible
    {
        private string _activity = "";
        [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name=@"activity", DataFormat = global::ProtoBuf.DataFormat.Default)]
        [global::System.ComponentModel.DefaultValue("")]
        public string Activity
        {
            get { return _activity; }
            set { _activity = value; }
        }
        private int _what = default(int);
        /// <summary>
        /// Plain varint: What = 5 becomes key 0x10 then 0x05; 0 is not written, and negatives take
        /// ten bytes.
        /// </summary>
        [global::ProtoBuf.ProtoMember(2, IsRequired = false, Name=@"what", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
        [global::System.ComponentModel.DefaultValue(default(int))]
        public int What
        {
            get { return _what; }
            set { _what = value; }
        }
        /// <summary>
        /// Setter-less list: reading appends to it, so deserializing into an instance already in
        /// use adds to the pairs it holds; order and duplicate keys are kept.
        /// </summary>
        private readonly List<KeyValuePair> _kvp = new List<KeyValuePair>();
        [global::ProtoBuf.ProtoMember(3, Name=@"kvp", DataFormat = global::ProtoBuf.DataFormat.Default)]
        public List<KeyValuePair> Kvp
        {
            get { return _kvp; }
        }

        /// <summary>
        /// Unknown fields, created on demand.
        /// </summary>
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
    }
    
}
