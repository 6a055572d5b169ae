// The system center agent's protobuf messages that Request.cs and Response.cs name but no file holds, written
// from their callers (RubiconApiModel and the Galvonia 7 uploader): each response carries its Result; the
// requests carry the fields the callers set. Field numbers follow the order of the fields.
using System;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf
{
    /// <summary>Which part of a file a send file request carries.</summary>
    [ProtoContract(Name = @"ChunkType")]
    internal enum ChunkType
    {
        /// <summary>
        /// CHUNKFIRST is 0, the enum's default. protobuf-net therefore omits it on a non-required
        /// field, and a reader that finds no chunk_type gets CHUNKFIRST anyway.
        /// </summary>
        [ProtoEnum(Name = @"CHUNKFIRST")] CHUNKFIRST = 0,
        /// <summary>
        /// When set on SendFileRequest field 4, value 1 goes on the wire as the tag byte 0x20
        /// followed by 0x01.
        /// </summary>
        [ProtoEnum(Name = @"CHUNKOTHER")] CHUNKOTHER = 1,
        /// <summary>
        /// Only the numbers travel on the wire, so renumbering these breaks any peer that decodes
        /// them. The ProtoEnum names matter only where a schema is generated from the contracts.
        /// </summary>
        [ProtoEnum(Name = @"CHUNKLAST")] CHUNKLAST = 2,
    }

    /// <summary>Radio mode of the handheld.</summary>
    [ProtoContract(Name = @"Mode")]
    internal enum Mode
    {
        /// <summary>
        /// Mode, CommMode and DeviceType each hold a single member with value 0, which is also what
        /// a field of that type reads as when it is absent.
        /// </summary>
        [ProtoEnum(Name = @"OSR")] OSR = 0,
    }

    /// <summary>Communication mode of the handheld.</summary>
    [ProtoContract(Name = @"CommMode")]
    internal enum CommMode
    {
        [ProtoEnum(Name = @"NONE")] NONE = 0,
    }

    /// <summary>Kind of device a device info response describes.</summary>
    [ProtoContract(Name = @"DeviceType")]
    internal enum DeviceType
    {
        [ProtoEnum(Name = @"STANDARD")] STANDARD = 0,
    }

    /// <summary>
    /// An empty message. With no members and no kept unknown fields it serializes to zero bytes,
    /// which is still a valid protobuf message.
    /// </summary>
    [Serializable, ProtoContract(Name = @"CancelMsrSessionRequest")]
    internal class CancelMsrSessionRequest : IExtensible
    {
        /// <summary>
        /// Holds the fields the reader did not recognise, so they survive a
        /// deserialize-then-serialize round trip. It stays null until protobuf-net asks for it with
        /// createIfMissing true, which it does when it meets unknown data while reading.
        /// </summary>
        private IExtension extensionObject;
        /// <summary>
        /// Implemented explicitly, so it can be called only through IExtensible and does not appear
        /// on the message's public surface. Extensible.GetExtensionObject creates the store lazily
        /// through the ref and returns it.
        /// </summary>
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"CancelMsrSessionResponse")]
    internal class CancelMsrSessionResponse : IExtensible
    {
        /// <summary>
        /// Field 1 in every response in this file. Only the number goes on the wire, so renaming
        /// the property or its Name text leaves decoding unchanged, while renumbering breaks it.
        /// </summary>
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Declares no argument field. Any field a peer sends with this message is kept in
    /// extensionObject, not in a property.
    /// </summary>
    [Serializable, ProtoContract(Name = @"CreateDirectoryRequest")]
    internal class CreateDirectoryRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Response classes differ only in their contract name, and protobuf bytes carry no type name.
    /// The bytes of one response decode just as well into any other, so the reader must pick the
    /// class that matches the request it sent.
    /// </summary>
    [Serializable, ProtoContract(Name = @"CreateDirectoryResponse")]
    internal class CreateDirectoryResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"GetFrequencyListRequest")]
    internal class GetFrequencyListRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Reading fills Result from field 1 and keeps every other field number as extension data. Any
    /// list the agent sends under another number is preserved but has no property to read it
    /// through.
    /// </summary>
    [Serializable, ProtoContract(Name = @"GetFrequencyListResponse")]
    internal class GetFrequencyListResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"GetInstalledAppsListRequest")]
    internal class GetInstalledAppsListRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Same shape as the previous response: only field 1 is mapped, and anything else the agent
    /// adds stays in extensionObject.
    /// </summary>
    [Serializable, ProtoContract(Name = @"GetInstalledAppsListResponse")]
    internal class GetInstalledAppsListResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"GetLightSensorRequest")]
    internal class GetLightSensorRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"GetLightSensorResponse")]
    internal class GetLightSensorResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"GetLoggingStatusRequest")]
    internal class GetLoggingStatusRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"GetLoggingStatusResponse")]
    internal class GetLoggingStatusResponse : IExtensible
    {
        /// <summary>
        /// IsRequired = false means protobuf-net does not demand the field when reading and does
        /// not write it while it still holds its default.
        /// </summary>
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"GetNetworkConfigRequest")]
    internal class GetNetworkConfigRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"GetNetworkConfigResponse")]
    internal class GetNetworkConfigResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// The Get and Set pairs for radio band, frequency list and logging status are separate
    /// contracts that share no type, even where the names match.
    /// </summary>
    [Serializable, ProtoContract(Name = @"GetRadioBandRequest")]
    internal class GetRadioBandRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"GetRadioBandResponse")]
    internal class GetRadioBandResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"GetSystemLoadRequest")]
    internal class GetSystemLoadRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"GetSystemLoadResponse")]
    internal class GetSystemLoadResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Declares no package or path field, so an install request built from this class carries no
    /// argument of its own.
    /// </summary>
    [Serializable, ProtoContract(Name = @"InstallAppRequest")]
    internal class InstallAppRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"InstallAppResponse")]
    internal class InstallAppResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// The only install message here that has a field: the package location, as a string.
    /// </summary>
    [Serializable, ProtoContract(Name = @"InstallFirmwareRequest")]
    internal class InstallFirmwareRequest : IExtensible
    {
        /// <summary>
        /// Field 1 is length-delimited: tag byte 0x0A, a varint length, then the UTF-8 bytes. A
        /// null PackageUrl is not written at all.
        /// </summary>
        [ProtoMember(1, IsRequired = false, Name = @"package_url", DataFormat = DataFormat.Default)]
        public string PackageUrl { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"InstallFirmwareResponse")]
    internal class InstallFirmwareResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Empty, like the other directory requests: nothing in it names a directory.
    /// </summary>
    [Serializable, ProtoContract(Name = @"ListDirectoryRequest")]
    internal class ListDirectoryRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"ListDirectoryResponse")]
    internal class ListDirectoryResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"RemoveDirectoryRequest")]
    internal class RemoveDirectoryRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"RemoveDirectoryResponse")]
    internal class RemoveDirectoryResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// A single request carries a destination path, a run of bytes, a 64-bit size and the chunk's
    /// place in the sequence from ChunkType, so a large file can be sent over several requests.
    /// </summary>
    [Serializable, ProtoContract(Name = @"SendFileRequest")]
    internal class SendFileRequest : IExtensible
    {
        /// <summary>
        /// Field 1, written under tag byte 0x0A.
        /// </summary>
        [ProtoMember(1, IsRequired = false, Name = @"destination_path", DataFormat = DataFormat.Default)]
        public string DestinationPath { get; set; }
        /// <summary>
        /// Length-delimited under tag 0x12. A 1000-byte chunk costs 0x12, the two-byte varint
        /// length E8 07, then the 1000 bytes as they are.
        /// </summary>
        [ProtoMember(2, IsRequired = false, Name = @"file_content", DataFormat = DataFormat.Default)]
        public byte[] FileContent { get; set; }
        /// <summary>
        /// TwosComplement writes a plain varint under tag 0x18. For example, 5,000,000 takes four
        /// bytes, C0 96 B1 02, while a negative value would take ten. A size of 0 is not written.
        /// </summary>
        [ProtoMember(3, IsRequired = false, Name = @"file_size", DataFormat = DataFormat.TwosComplement)]
        public long FileSize { get; set; }
        /// <summary>
        /// Written as its number under tag 0x20: CHUNKLAST becomes 20 02, and CHUNKFIRST, being
        /// zero, is left out.
        /// </summary>
        [ProtoMember(4, IsRequired = false, Name = @"chunk_type", DataFormat = DataFormat.TwosComplement)]
        public ChunkType ChunkType { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"SendFileResponse")]
    internal class SendFileResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Declares no name field, so a request from this class sends nothing beyond the message
    /// itself.
    /// </summary>
    [Serializable, ProtoContract(Name = @"SetDeviceNameRequest")]
    internal class SetDeviceNameRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"SetDeviceNameResponse")]
    internal class SetDeviceNameResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Path is field 1 and Number is field 2 under tag 0x10. Number 3 adds the two bytes 10 03, and
    /// Number 0 adds nothing.
    /// </summary>
    [Serializable, ProtoContract(Name = @"SetEmulationBeltprinterImageRequest")]
    internal class SetEmulationBeltprinterImageRequest : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"path", DataFormat = DataFormat.Default)]
        public string Path { get; set; }
        [ProtoMember(2, IsRequired = false, Name = @"number", DataFormat = DataFormat.TwosComplement)]
        public int Number { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"SetEmulationBeltprinterImageResponse")]
    internal class SetEmulationBeltprinterImageResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Has only the path, as field 1, with the same tag and encoding as the beltprinter image
    /// request's path.
    /// </summary>
    [Serializable, ProtoContract(Name = @"SetEmulationMenuCardRequest")]
    internal class SetEmulationMenuCardRequest : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"path", DataFormat = DataFormat.Default)]
        public string Path { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"SetEmulationMenuCardResponse")]
    internal class SetEmulationMenuCardResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Declares no list field, so frequencies sent by a peer with this message stay in extension
    /// data.
    /// </summary>
    [Serializable, ProtoContract(Name = @"SetFrequencyListRequest")]
    internal class SetFrequencyListRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"SetFrequencyListResponse")]
    internal class SetFrequencyListResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Address and Port are the only fields, numbered 1 and 2.
    /// </summary>
    [Serializable, ProtoContract(Name = @"SetHostConfigurationRequest")]
    internal class SetHostConfigurationRequest : IExtensible
    {
        /// <summary>
        /// Tag 0x0A, followed by a varint length and the UTF-8 text.
        /// </summary>
        [ProtoMember(1, IsRequired = false, Name = @"address", DataFormat = DataFormat.Default)]
        public string Address { get; set; }
        /// <summary>
        /// Tag 0x10 followed by a varint. Port 8080 becomes 10 90 3F: 8080 mod 128 is 16, written
        /// as 0x90 with the continuation bit set, and 8080 / 128 is 63, written as 0x3F. Port 0 is
        /// omitted, so a reader cannot tell 0 from unset.
        /// </summary>
        [ProtoMember(2, IsRequired = false, Name = @"port", DataFormat = DataFormat.TwosComplement)]
        public int Port { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Built like every other response: Result as field 1, plus the extension store.
    /// </summary>
    [Serializable, ProtoContract(Name = @"SetHostConfigurationResponse")]
    internal class SetHostConfigurationResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"SetLoggingStatusRequest")]
    internal class SetLoggingStatusRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"SetLoggingStatusResponse")]
    internal class SetLoggingStatusResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"SetRadioBandRequest")]
    internal class SetRadioBandRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"SetRadioBandResponse")]
    internal class SetRadioBandResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Declares no field, like the app start, install and uninstall requests.
    /// </summary>
    [Serializable, ProtoContract(Name = @"StageAppRequest")]
    internal class StageAppRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"StageAppResponse")]
    internal class StageAppResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"StartAppRequest")]
    internal class StartAppRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"StartAppResponse")]
    internal class StartAppResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Like CancelMsrSessionRequest, it declares no field, so neither message identifies anything
    /// beyond its own type.
    /// </summary>
    [Serializable, ProtoContract(Name = @"StartMsrReadRequest")]
    internal class StartMsrReadRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"StartMsrReadResponse")]
    internal class StartMsrReadResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"UninstallAppRequest")]
    internal class UninstallAppRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"UninstallAppResponse")]
    internal class UninstallAppResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// No path or target field is declared; the request is only its type.
    /// </summary>
    [Serializable, ProtoContract(Name = @"UploadLogFilesRequest")]
    internal class UploadLogFilesRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    [Serializable, ProtoContract(Name = @"UploadLogFilesResponse")]
    internal class UploadLogFilesResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Declares no source or target field.
    /// </summary>
    [Serializable, ProtoContract(Name = @"ZipRequest")]
    internal class ZipRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Same shape as every response above: Result as field 1, with unknown fields kept in
    /// extensionObject.
    /// </summary>
    [Serializable, ProtoContract(Name = @"ZipResponse")]
    internal class ZipResponse : IExtensible
    {
        [ProtoMember(1, IsRequired = false, Name = @"result", DataFormat = DataFormat.Default)]
        public Result Result { get; set; }
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }

    /// <summary>
    /// Empty, so serializing it on its own yields zero bytes. Protobuf bytes carry no type name, so
    /// a reader can tell which message this is only from how it was framed.
    /// </summary>
    [Serializable, ProtoContract(Name = @"GetLauncherPackagenameRequest")]
    internal class GetLauncherPackagenameRequest : IExtensible
    {
        private IExtension extensionObject;
        IExtension IExtensible.GetExtensionObject(bool createIfMissing)
            => Extensible.GetExtensionObject(ref extensionObject, createIfMissing);
    }
}
