/*
 * Defines the top-level request envelope exchanged with a peer as a protobuf message through
 * protobuf-net. Each request kind is a nullable sub-message property bound to its own numeric
 * field tag. A sender fills the properties for the operations it wants and leaves the rest null,
 * and protobuf-net writes only the non-null ones, each as a length-prefixed nested message. On
 * reading, protobuf-net fills whichever properties have matching tags in the input. Fields with
 * tags this class does not declare are kept in the extension store reached through IExtensible, so
 * they survive a read followed by a rewrite. Nothing in the class limits how many properties are
 * set at once.
 */
using System;
using System.ComponentModel;
using ProtoBuf;

namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf {
  /// <summary>
  /// protobuf-net identifies members on the wire by the numeric tags below, not by this contract
  /// name or the Name strings. Renaming therefore leaves the produced bytes unchanged, while
  /// changing a tag number changes them. The Name strings matter only where a schema is generated
  /// from the type. The Serializable flag is separate from protobuf and only makes the type
  /// eligible for .NET runtime serialization of its fields.
  /// </summary>
  [Serializable, ProtoContract(Name=@"Request")]
  internal class Request : IExtensible
  {
    /// <summary>
    /// Backing fields for the request properties. All of them start null, and protobuf-net skips
    /// null members, so a freshly constructed Request serializes to zero bytes.
    /// </summary>
    private GetDeviceInfoRequest _getDeviceInfoRequest;
    private InstallFirmwareRequest _installFirmwareRequest;
    private SendFileRequest _sendFileRequest;
    private SetEmulationMenuCardRequest _setEmulationMenuCardRequest;
    private SetEmulationBeltprinterImageRequest _setEmulationBeltprinterImageRequest;
    private SetDeviceNameRequest _setDeviceNameRequest;
    private StageAppRequest _stageAppRequest;
    private InstallAppRequest _installAppRequest;
    private UninstallAppRequest _uninstallAppRequest;
    private GetInstalledAppsListRequest _getInstalledAppsListRequest;
    private GetLoggingStatusRequest _getLoggingStatusRequest;
    private SetLoggingStatusRequest _setLoggingStatusRequest;
    private UploadLogFilesRequest _uploadLogFilesRequest;
    private SetHostConfigurationRequest _setHostConfigurationRequest;
    private GetSystemLoadRequest _getSystemLoadRequest;
    private StartAppRequest _startAppRequest;
    private GetFrequencyListRequest _getFrequencyListRequest;
    private SetFrequencyListRequest _setFrequencyListRequest;
    private GetLauncherPackagenameRequest _getLauncherPackagenameRequest;
    private SetLauncherPackagenameRequest _setLauncherPackagenameRequest;
    private SetCredentialsRequest _setCredentialsRequest;
    private TakeScreenshotRequest _takeScreenshotRequest;
    private UploadScreenshotsRequest _uploadScreenshotsRequest;
    private GetInstalledKeysRequest _getInstalledKeysRequest;
    private UpdateRadioRequest _updateRadioRequest;
    private ShowScreenRequest _showScreenRequest;
    private GetInstallStatusRequest _getInstallStatusRequest;
    private GetCradleInfoRequest _getCradleInfoRequest;
    private SetCradleInfoRequest _setCradleInfoRequest;
    private SendGenericRequest _sendGenericRequest;
    private GetMacAddressesRequest _getMacAddressesRequest;
    private FactoryResetRequest _factoryResetRequest;
    private GetCurrentRadioModeRequest _getCurrentRadioModeRequest;
    private SetDateTimeRequest _setDateTimeRequest;
    private GetClassicDeviceInformationRequest _getClassicDeviceInformationRequest;
    private StopAppRequest _stopAppRequest;
    private GetPairedBtDevicesRequest _getPairedBtDevicesRequest;
    private ConnectBtSppRequest _connectBtSppRequest;
    private SendBtSppDataRequest _sendBtSppDataRequest;
    private DisconnectBtSppRequest _disconnectBtSppRequest;
    private RebootHandheldRequest _rebootHandheldRequest;
    private GetApiLevelRequest _getApiLevelRequest;
    private SetCommModeRequest _setCommModeRequest;
    private SetMaxEmulationCodepageRequest _setMaxEmulationCodepageRequest;
    private StartMsrSessionRequest _startMsrSessionRequest;
    private StartMsrAuthRequest _startMsrAuthRequest;
    private StartHostAuthRequest _startHostAuthRequest;
    private StartMsrReadRequest _startMsrReadRequest;
    private CancelMsrSessionRequest _cancelMsrSessionRequest;
    private GetNetworkConfigRequest _getNetworkConfigRequest;
    private GetLightSensorRequest _getLightSensorRequest;
    private SetRadioBandRequest _setRadioBandRequest;
    private CreateDirectoryRequest _createDirectoryRequest;
    private RemoveDirectoryRequest _removeDirectoryRequest;
    private ListDirectoryRequest _listDirectoryRequest;
    private GetRadioBandRequest _getRadioBandRequest;
    private ZipRequest _zipRequest;
  
    /// <summary>
    /// Lazily created holder for fields whose tags have no property here, such as 2 to 9, 12 to 18,
    /// 24 to 49 or 84 to 89. It stays null until protobuf-net asks for it with createIfMissing
    /// true, typically on meeting such a field while deserializing.
    /// </summary>
    private IExtension extensionObject;

    /// <summary>
    /// Tag 1 with the length-delimited wire type gives the one-byte key 0x0A, because (1 &lt;&lt;
    /// 3) | 2 = 10. A non-null instance with no fields set is still written as 0x0A 0x00, so the
    /// receiver sees the request as present. Only null leaves it out.
    /// </summary>
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(1, IsRequired = false, Name=@"get_device_info_request", DataFormat = DataFormat.Default)]
    public GetDeviceInfoRequest GetDeviceInfoRequest
    {
      get { return _getDeviceInfoRequest; }
      // The setter does no validation and no exclusivity check. Assigning a request here leaves
      // any other request property that is already set in place, and all non-null ones are
      // serialized.
      set { _getDeviceInfoRequest = value; }
    }
    /// <summary>
    /// The order of the ProtoMember and DefaultValue attributes varies between properties and has
    /// no effect. Key for tag 10: (10 &lt;&lt; 3) | 2 = 82, the single byte 0x52.
    /// </summary>
    [ProtoMember(10, IsRequired = false, Name=@"install_firmware_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public InstallFirmwareRequest InstallFirmwareRequest
    {
      get { return _installFirmwareRequest; }
      set { _installFirmwareRequest = value; }
    }
    /// <summary>
    /// Key for tag 11 is (11 &lt;&lt; 3) | 2 = 90, the byte 0x5A. Tags up to 15 fit in a one-byte
    /// key, so tags 1, 10 and 11 are the only members here with single-byte keys.
    /// </summary>
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(11, IsRequired = false, Name=@"send_file_request", DataFormat = DataFormat.Default)]
    public SendFileRequest SendFileRequest
    {
      get { return _sendFileRequest; }
      set { _sendFileRequest = value; }
    }
    /// <summary>
    /// This is the first member past tag 15. Its key, (19 &lt;&lt; 3) | 2 = 154, needs a two-byte
    /// varint: 0x9A 0x01. Every later tag in this class is at most 106, so each of them also takes
    /// exactly two key bytes.
    /// </summary>
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(19, IsRequired = false, Name=@"set_emulation_menu_card_request", DataFormat = DataFormat.Default)]
    public SetEmulationMenuCardRequest SetEmulationMenuCardRequest
    {
      get { return _setEmulationMenuCardRequest; }
      set { _setEmulationMenuCardRequest = value; }
    }
    /// <summary>
    /// The key for tag 20 is 162, encoded as 0xA2 0x01. DataFormat.Default on a class-typed member
    /// means a nested message with a length prefix, as opposed to group start and end markers.
    /// </summary>
    [ProtoMember(20, IsRequired = false, Name=@"set_emulation_beltprinter_image_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public SetEmulationBeltprinterImageRequest SetEmulationBeltprinterImageRequest
    {
      get { return _setEmulationBeltprinterImageRequest; }
      set { _setEmulationBeltprinterImageRequest = value; }
    }
    /// <summary>
    /// Tag 23 is followed by a gap up to tag 50. Tags 21, 22 and 24 to 49 in incoming data land in
    /// the extension store rather than in a property.
    /// </summary>
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(23, IsRequired = false, Name=@"set_device_name_request", DataFormat = DataFormat.Default)]
    public SetDeviceNameRequest SetDeviceNameRequest
    {
      get { return _setDeviceNameRequest; }
      set { _setDeviceNameRequest = value; }
    }
    /// <summary>
    /// The key for tag 50 is (50 &lt;&lt; 3) | 2 = 402. Its low seven bits are 18, which with the
    /// continuation bit set gives 0x92; the remaining 402 &gt;&gt; 7 = 3 gives 0x03. The key is
    /// therefore 0x92 0x03.
    /// </summary>
    [ProtoMember(50, IsRequired = false, Name=@"stage_app_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public StageAppRequest StageAppRequest
    {
      get { return _stageAppRequest; }
      set { _stageAppRequest = value; }
    }
    /// <summary>
    /// For these two-byte keys the second byte equals tag &gt;&gt; 4. Here 51 &gt;&gt; 4 = 3, and
    /// the full key is 0x9A 0x03.
    /// </summary>
    [ProtoMember(51, IsRequired = false, Name=@"install_app_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public InstallAppRequest InstallAppRequest
    {
      get { return _installAppRequest; }
      set { _installAppRequest = value; }
    }
    /// <summary>
    /// IsRequired false means protobuf-net writes nothing when the value is null and raises no
    /// error when the tag is absent on read; the property simply stays null.
    /// </summary>
    [ProtoMember(52, IsRequired = false, Name=@"uninstall_app_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public UninstallAppRequest UninstallAppRequest
    {
      get { return _uninstallAppRequest; }
      set { _uninstallAppRequest = value; }
    }
    /// <summary>
    /// If the input carries this tag more than once, protobuf-net merges the later sub-message into
    /// the existing instance rather than replacing it. This follows the usual protobuf rule for
    /// repeated embedded messages.
    /// </summary>
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(53, IsRequired = false, Name=@"get_installed_apps_list_request", DataFormat = DataFormat.Default)]
    public GetInstalledAppsListRequest GetInstalledAppsListRequest
    {
      get { return _getInstalledAppsListRequest; }
      set { _getInstalledAppsListRequest = value; }
    }
    [ProtoMember(54, IsRequired = false, Name=@"get_logging_status_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public GetLoggingStatusRequest GetLoggingStatusRequest
    {
      get { return _getLoggingStatusRequest; }
      set { _getLoggingStatusRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(55, IsRequired = false, Name=@"set_logging_status_request", DataFormat = DataFormat.Default)]
    public SetLoggingStatusRequest SetLoggingStatusRequest
    {
      get { return _setLoggingStatusRequest; }
      set { _setLoggingStatusRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(56, IsRequired = false, Name=@"upload_log_files_request", DataFormat = DataFormat.Default)]
    public UploadLogFilesRequest UploadLogFilesRequest
    {
      get { return _uploadLogFilesRequest; }
      set { _uploadLogFilesRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(57, IsRequired = false, Name=@"set_host_configuration_request", DataFormat = DataFormat.Default)]
    public SetHostConfigurationRequest SetHostConfigurationRequest
    {
      get { return _setHostConfigurationRequest; }
      set { _setHostConfigurationRequest = value; }
    }
    [ProtoMember(58, IsRequired = false, Name=@"get_system_load_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public GetSystemLoadRequest GetSystemLoadRequest
    {
      get { return _getSystemLoadRequest; }
      set { _getSystemLoadRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(59, IsRequired = false, Name=@"start_app_request", DataFormat = DataFormat.Default)]
    public StartAppRequest StartAppRequest
    {
      get { return _startAppRequest; }
      set { _startAppRequest = value; }
    }
    [ProtoMember(60, IsRequired = false, Name=@"get_frequency_list_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public GetFrequencyListRequest GetFrequencyListRequest
    {
      get { return _getFrequencyListRequest; }
      set { _getFrequencyListRequest = value; }
    }
    [ProtoMember(61, IsRequired = false, Name=@"set_frequency_list_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public SetFrequencyListRequest SetFrequencyListRequest
    {
      get { return _setFrequencyListRequest; }
      set { _setFrequencyListRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(62, IsRequired = false, Name=@"get_launcher_packagename_request", DataFormat = DataFormat.Default)]
    public GetLauncherPackagenameRequest GetLauncherPackagenameRequest
    {
      get { return _getLauncherPackagenameRequest; }
      set { _getLauncherPackagenameRequest = value; }
    }
    [ProtoMember(63, IsRequired = false, Name=@"set_launcher_packagename_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public SetLauncherPackagenameRequest SetLauncherPackagenameRequest
    {
      get { return _setLauncherPackagenameRequest; }
      set { _setLauncherPackagenameRequest = value; }
    }
    /// <summary>
    /// Tag 64 starts the run whose keys have the second byte 4, since 64 &gt;&gt; 4 = 4. Its key,
    /// 514, is encoded as 0x82 0x04.
    /// </summary>
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(64, IsRequired = false, Name=@"set_credentials_request", DataFormat = DataFormat.Default)]
    public SetCredentialsRequest SetCredentialsRequest
    {
      get { return _setCredentialsRequest; }
      set { _setCredentialsRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(65, IsRequired = false, Name=@"take_screenshot_request", DataFormat = DataFormat.Default)]
    public TakeScreenshotRequest TakeScreenshotRequest
    {
      get { return _takeScreenshotRequest; }
      set { _takeScreenshotRequest = value; }
    }
    [ProtoMember(66, IsRequired = false, Name=@"upload_screenshots_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public UploadScreenshotsRequest UploadScreenshotsRequest
    {
      get { return _uploadScreenshotsRequest; }
      set { _uploadScreenshotsRequest = value; }
    }
    [ProtoMember(67, IsRequired = false, Name=@"get_installed_keys_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public GetInstalledKeysRequest GetInstalledKeysRequest
    {
      get { return _getInstalledKeysRequest; }
      set { _getInstalledKeysRequest = value; }
    }
    [ProtoMember(68, IsRequired = false, Name=@"update_radio_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public UpdateRadioRequest UpdateRadioRequest
    {
      get { return _updateRadioRequest; }
      set { _updateRadioRequest = value; }
    }
    [ProtoMember(69, IsRequired = false, Name=@"show_screen_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public ShowScreenRequest ShowScreenRequest
    {
      get { return _showScreenRequest; }
      set { _showScreenRequest = value; }
    }
    [ProtoMember(70, IsRequired = false, Name=@"get_install_status_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public GetInstallStatusRequest GetInstallStatusRequest
    {
      get { return _getInstallStatusRequest; }
      set { _getInstallStatusRequest = value; }
    }
    [ProtoMember(71, IsRequired = false, Name=@"get_cradle_info_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public GetCradleInfoRequest GetCradleInfoRequest
    {
      get { return _getCradleInfoRequest; }
      set { _getCradleInfoRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(72, IsRequired = false, Name=@"set_cradle_info_request", DataFormat = DataFormat.Default)]
    public SetCradleInfoRequest SetCradleInfoRequest
    {
      get { return _setCradleInfoRequest; }
      set { _setCradleInfoRequest = value; }
    }
    [ProtoMember(73, IsRequired = false, Name=@"send_generic_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public SendGenericRequest SendGenericRequest
    {
      get { return _sendGenericRequest; }
      set { _sendGenericRequest = value; }
    }
    [ProtoMember(74, IsRequired = false, Name=@"get_mac_addresses_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public GetMacAddressesRequest GetMacAddressesRequest
    {
      get { return _getMacAddressesRequest; }
      set { _getMacAddressesRequest = value; }
    }
    /// <summary>
    /// A worked key for tag 75: 75 * 8 + 2 = 602. The low bits are 602 - 512 = 90, which becomes
    /// 0xDA with the continuation bit, and 75 &gt;&gt; 4 = 4. The key is therefore 0xDA 0x04.
    /// </summary>
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(75, IsRequired = false, Name=@"factory_reset_request", DataFormat = DataFormat.Default)]
    public FactoryResetRequest FactoryResetRequest
    {
      get { return _factoryResetRequest; }
      set { _factoryResetRequest = value; }
    }
    [ProtoMember(76, IsRequired = false, Name=@"get_current_radio_mode_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public GetCurrentRadioModeRequest GetCurrentRadioModeRequest
    {
      get { return _getCurrentRadioModeRequest; }
      set { _getCurrentRadioModeRequest = value; }
    }
    [ProtoMember(77, IsRequired = false, Name=@"set_date_time_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public SetDateTimeRequest SetDateTimeRequest
    {
      get { return _setDateTimeRequest; }
      set { _setDateTimeRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(78, IsRequired = false, Name=@"get_classic_device_information_request", DataFormat = DataFormat.Default)]
    public GetClassicDeviceInformationRequest GetClassicDeviceInformationRequest
    {
      get { return _getClassicDeviceInformationRequest; }
      set { _getClassicDeviceInformationRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(79, IsRequired = false, Name=@"stop_app_request", DataFormat = DataFormat.Default)]
    public StopAppRequest StopAppRequest
    {
      get { return _stopAppRequest; }
      set { _stopAppRequest = value; }
    }
    /// <summary>
    /// Tag 80 begins the run whose second key byte is 5. Its key, 642, is encoded as 0x82 0x05.
    /// </summary>
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(80, IsRequired = false, Name=@"get_paired_bt_devices_request", DataFormat = DataFormat.Default)]
    public GetPairedBtDevicesRequest GetPairedBtDevicesRequest
    {
      get { return _getPairedBtDevicesRequest; }
      set { _getPairedBtDevicesRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(81, IsRequired = false, Name=@"connect_bt_spp_request", DataFormat = DataFormat.Default)]
    public ConnectBtSppRequest ConnectBtSppRequest
    {
      get { return _connectBtSppRequest; }
      set { _connectBtSppRequest = value; }
    }
    [ProtoMember(82, IsRequired = false, Name=@"send_bt_spp_data_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public SendBtSppDataRequest SendBtSppDataRequest
    {
      get { return _sendBtSppDataRequest; }
      set { _sendBtSppDataRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(83, IsRequired = false, Name=@"disconnect_bt_spp_request", DataFormat = DataFormat.Default)]
    public DisconnectBtSppRequest DisconnectBtSppRequest
    {
      get { return _disconnectBtSppRequest; }
      set { _disconnectBtSppRequest = value; }
    }
    /// <summary>
    /// Tags 84 to 89 are not declared, so input fields with those tags go to the extension store.
    /// The key for tag 90 is 722, encoded as 0xD2 0x05.
    /// </summary>
    [ProtoMember(90, IsRequired = false, Name=@"reboot_handheld_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public RebootHandheldRequest RebootHandheldRequest
    {
      get { return _rebootHandheldRequest; }
      set { _rebootHandheldRequest = value; }
    }
    [ProtoMember(91, IsRequired = false, Name=@"get_api_level_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public GetApiLevelRequest GetApiLevelRequest
    {
      get { return _getApiLevelRequest; }
      set { _getApiLevelRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(92, IsRequired = false, Name=@"set_comm_mode_request", DataFormat = DataFormat.Default)]
    public SetCommModeRequest SetCommModeRequest
    {
      get { return _setCommModeRequest; }
      set { _setCommModeRequest = value; }
    }
    [ProtoMember(93, IsRequired = false, Name=@"set_max_emulation_codepage_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public SetMaxEmulationCodepageRequest SetMaxEmulationCodepageRequest
    {
      get { return _setMaxEmulationCodepageRequest; }
      set { _setMaxEmulationCodepageRequest = value; }
    }
    [ProtoMember(94, IsRequired = false, Name=@"start_msr_session_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public StartMsrSessionRequest StartMsrSessionRequest
    {
      get { return _startMsrSessionRequest; }
      set { _startMsrSessionRequest = value; }
    }
    [ProtoMember(95, IsRequired = false, Name=@"start_msr_auth_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public StartMsrAuthRequest StartMsrAuthRequest
    {
      get { return _startMsrAuthRequest; }
      set { _startMsrAuthRequest = value; }
    }
    /// <summary>
    /// Tag 96 begins the last run of keys, whose second byte is 6. Its key, 770, is encoded as 0x82
    /// 0x06.
    /// </summary>
    [ProtoMember(96, IsRequired = false, Name=@"start_host_auth_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public StartHostAuthRequest StartHostAuthRequest
    {
      get { return _startHostAuthRequest; }
      set { _startHostAuthRequest = value; }
    }
    [ProtoMember(97, IsRequired = false, Name=@"start_msr_read_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public StartMsrReadRequest StartMsrReadRequest
    {
      get { return _startMsrReadRequest; }
      set { _startMsrReadRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(98, IsRequired = false, Name=@"cancel_msr_session_request", DataFormat = DataFormat.Default)]
    public CancelMsrSessionRequest CancelMsrSessionRequest
    {
      get { return _cancelMsrSessionRequest; }
      set { _cancelMsrSessionRequest = value; }
    }
    [ProtoMember(99, IsRequired = false, Name=@"get_network_config_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public GetNetworkConfigRequest GetNetworkConfigRequest
    {
      get { return _getNetworkConfigRequest; }
      set { _getNetworkConfigRequest = value; }
    }
    /// <summary>
    /// The key for tag 100 is 802. Its low bits are 34, which becomes 0xA2 with the continuation
    /// bit, so the key is 0xA2 0x06.
    /// </summary>
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(100, IsRequired = false, Name=@"get_light_sensor_request", DataFormat = DataFormat.Default)]
    public GetLightSensorRequest GetLightSensorRequest
    {
      get { return _getLightSensorRequest; }
      set { _getLightSensorRequest = value; }
    }
    [ProtoMember(101, IsRequired = false, Name=@"set_radio_band_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public SetRadioBandRequest SetRadioBandRequest
    {
      get { return _setRadioBandRequest; }
      set { _setRadioBandRequest = value; }
    }
    [ProtoMember(102, IsRequired = false, Name=@"create_directory_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public CreateDirectoryRequest CreateDirectoryRequest
    {
      get { return _createDirectoryRequest; }
      set { _createDirectoryRequest = value; }
    }
    [ProtoMember(103, IsRequired = false, Name=@"remove_directory_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public RemoveDirectoryRequest RemoveDirectoryRequest
    {
      get { return _removeDirectoryRequest; }
      set { _removeDirectoryRequest = value; }
    }
    [ProtoMember(104, IsRequired = false, Name=@"list_directory_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public ListDirectoryRequest ListDirectoryRequest
    {
      get { return _listDirectoryRequest; }
      set { _listDirectoryRequest = value; }
    }
    [global::System.ComponentModel.DefaultValue(null)]
    [ProtoMember(105, IsRequired = false, Name=@"get_radio_band_request", DataFormat = DataFormat.Default)]
    public GetRadioBandRequest GetRadioBandRequest
    {
      get { return _getRadioBandRequest; }
      set { _getRadioBandRequest = value; }
    }
    /// <summary>
    /// This is the highest tag here. Its key, 850, is encoded as 0xD2 0x06. protobuf-net writes
    /// members in ascending tag order, so if tags 1 and 106 are both set, the output starts with
    /// 0x0A and this member comes last.
    /// </summary>
    [ProtoMember(106, IsRequired = false, Name=@"zip_request", DataFormat = DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(null)]
    public ZipRequest ZipRequest
    {
      get { return _zipRequest; }
      set { _zipRequest = value; }
    }

    /// <summary>
    /// Explicit IExtensible implementation that protobuf-net calls. The field is passed by ref so
    /// that Extensible can create and store the holder on first need when createIfMissing is true.
    /// Otherwise it returns the current value, which is null until something has been stored.
    /// </summary>
    IExtension IExtensible.GetExtensionObject(bool createIfMissing)
    { return Extensible.GetExtensionObject(ref extensionObject, createIfMissing); }
  }

}
