/*
 * Defines protobuf-net message contracts for replies: a Response envelope with one optional member
 * per reply kind, an empty GetDeviceInfoRequest, the GetDeviceInfoResponse that the envelope
 * carries at field 1, and a Result with an error flag and text. protobuf-net reads the
 * ProtoContract and ProtoMember attributes to map each property to a numbered field. When writing,
 * it emits each non-default member under its number; when reading, it fills the properties whose
 * numbers appear in the input. The classes share no state: each instance holds its own field
 * values plus an extension object for fields the contract does not declare.
 */
using System;
using System.ComponentModel;
using ProtoBuf;
namespace Com.Fenvivia.Danube.Systemcenteragent.Protobuf{
  /// <summary>
  /// Response works as an envelope. Nothing in the class limits how many members are set at once,
  /// so a reader tells which reply arrived by checking which properties are non-null after
  /// deserialization. On the wire only the field number identifies a member: the Name strings and
  /// property names can change without affecting the binary format, but changing a number breaks
  /// compatibility with peers that use the old one.
  /// </summary>
  [global::System.Serializable, global::ProtoBuf.ProtoContract(Name=@"Response")]
  internal class Response : global::ProtoBuf.IExtensible
  {
    
    /// <summary>
    /// Every backing field starts null, and each DefaultValue is the type's null default, so null
    /// members are skipped when writing. An envelope with nothing set therefore serializes to no
    /// bytes beyond any stored extension data.
    /// </summary>
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetDeviceInfoResponse _getDeviceInfoResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.InstallFirmwareResponse _installFirmwareResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SendFileResponse _sendFileResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetEmulationMenuCardResponse _setEmulationMenuCardResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetEmulationBeltprinterImageResponse _setEmulationBeltprinterImageResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetDeviceNameResponse _setDeviceNameResponse;

    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StageAppResponse _stageAppResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.InstallAppResponse _installAppResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UninstallAppResponse _uninstallAppResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetInstalledAppsListResponse _getInstalledAppsListResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetLoggingStatusResponse _getLoggingStatusResponse;

    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetLoggingStatusResponse _setLoggingStatusResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UploadLogFilesResponse _uploadLogFilesResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetHostConfigurationResponse _setHostConfigurationResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetSystemLoadResponse _getSystemLoadResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartAppResponse _startAppResponse;

    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetFrequencyListResponse _getFrequencyListResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetFrequencyListResponse _setFrequencyListResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetLauncherPackagenameResponse _getLauncherPackagenameResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetLauncherPackagenameResponse _setLauncherPackagenameResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetCredentialsResponse _setCredentialsResponse;

    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.TakeScreenshotResponse _takeScreenshotResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UploadScreenshotsResponse _uploadScreenshotsResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetInstalledKeysResponse _getInstalledKeysResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UpdateRadioResponse _updateRadioResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ShowScreenResponse _showScreenResponse;

    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetInstallStatusResponse _getInstallStatusResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetCradleInfoResponse _getCradleInfoResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetCradleInfoResponse _setCradleInfoResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SendGenericResponse _sendGenericResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetMacAddressesResponse _getMacAddressesResponse;

    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.FactoryResetResponse _factoryResetResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetCurrentRadioModeResponse _getCurrentRadioModeResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetDateTimeResponse _setDateTimeResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetClassicDeviceInformationResponse _getClassicDeviceInformationResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StopAppResponse _stopAppResponse;

    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetPairedBtDevicesResponse _getPairedBtDevicesResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ConnectBtSppResponse _connectBtSppResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SendBtSppDataResponse _sendBtSppDataResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.DisconnectBtSppResponse _disconnectBtSppResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.RebootHandheldResponse _rebootHandheldResponse;

    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetApiLevelResponse _getApiLevelResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetCommModeResponse _setCommModeResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetMaxEmulationCodepageResponse _setMaxEmulationCodepageResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartMsrSessionResponse _startMsrSessionResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartMsrAuthResponse _startMsrAuthResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartHostAuthResponse _startHostAuthResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartMsrReadResponse _startMsrReadResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.CancelMsrSessionResponse _cancelMsrSessionResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetNetworkConfigResponse _getNetworkConfigResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetLightSensorResponse _getLightSensorResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetRadioBandResponse _setRadioBandResponse;


    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetRadioBandResponse _getRadioBandResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.CreateDirectoryResponse _createDirectoryResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.RemoveDirectoryResponse _removeDirectoryResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ListDirectoryResponse _listDirectoryResponse;
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ZipResponse _zipResponse;

    /// <summary>
    /// Holds input fields whose numbers this contract does not declare, such as 2 or 49, so they
    /// survive a read-then-write round trip. It stays null until protobuf-net asks for it with
    /// createIfMissing set to true.
    /// </summary>
    private global::ProtoBuf.IExtension extensionObject;
		
    // get device info response
    [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name = @"get_device_info_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetDeviceInfoResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetDeviceInfoResponse GetDeviceInfoResponse{
      
      // Field 1 with wire type 2 gives the one-byte tag (1 << 3) | 2 = 0x0A. A reply whose only
      // set field is SettingsCounter = 300 encodes as 0A 03 38 AC 02, where 03 is the length of
      // the inner bytes 38 AC 02.
      get { return _getDeviceInfoResponse; }
      // The setter keeps the assigned reference, so later changes to that GetDeviceInfoResponse
      // object show up the next time this envelope is serialized. Assigning an instance with
      // nothing set writes 0A 00, which a reader sees as a present but empty reply rather than a
      // missing one.
      set { _getDeviceInfoResponse = value; }
    }

    // install firmware response
    [global::ProtoBuf.ProtoMember(10, IsRequired = false, Name = @"install_firmware_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.InstallFirmwareResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.InstallFirmwareResponse InstallFirmwareResponse{
      
      // Field 10 still fits a one-byte tag: (10 << 3) | 2 = 82 = 0x52. Numbers 1 to 15 give
      // one-byte tags, so fields 1, 10 and 11 have the shortest headers in this envelope.
      get { return _installFirmwareResponse; }
      set { _installFirmwareResponse = value; }
    }

    // send file response
    [global::ProtoBuf.ProtoMember(11, IsRequired = false, Name = @"send_file_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SendFileResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SendFileResponse SendFileResponse{
      
      // Field 11 has tag (11 << 3) | 2 = 90 = 0x5A.
      get { return _sendFileResponse; }
      set { _sendFileResponse = value; }
    }

    // set emulation menu card response
    [global::ProtoBuf.ProtoMember(19, IsRequired = false, Name = @"set_emulation_menu_card_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetEmulationMenuCardResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetEmulationMenuCardResponse SetEmulationMenuCardResponse{
      
      // From field 16 on, the tag takes two varint bytes. For field 19, (19 << 3) | 2 = 154 is
      // written 9A 01: the low seven bits (0x1A) with the continuation bit set, then 154 >> 7 = 1.
      get { return _setEmulationMenuCardResponse; }
      set { _setEmulationMenuCardResponse = value; }
    }

    // set emulation beltprinter image response
    [global::ProtoBuf.ProtoMember(20, IsRequired = false, Name = @"set_emulation_beltprinter_image_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetEmulationBeltprinterImageResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetEmulationBeltprinterImageResponse SetEmulationBeltprinterImageResponse{
      
      // Field 20 has tag (20 << 3) | 2 = 162, written A2 01.
      get { return _setEmulationBeltprinterImageResponse; }
      set { _setEmulationBeltprinterImageResponse = value; }
    }

    // set device name response
    [global::ProtoBuf.ProtoMember(23, IsRequired = false, Name = @"set_device_name_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetDeviceNameResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetDeviceNameResponse SetDeviceNameResponse{
      
      // Field 23 has tag (23 << 3) | 2 = 186, written BA 01.
      get { return _setDeviceNameResponse; }
      set { _setDeviceNameResponse = value; }
    }


    // stage app response
    [global::ProtoBuf.ProtoMember(50, IsRequired = false, Name = @"stage_app_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StageAppResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StageAppResponse StageAppResponse{
      
      // Numbers 24 to 49 are not declared in this envelope, so input using them goes to the
      // extension object instead of a property. Field 50 has tag (50 << 3) | 2 = 402, written 92
      // 03.
      get { return _stageAppResponse; }
      set { _stageAppResponse = value; }
    }

    // install app response
    [global::ProtoBuf.ProtoMember(51, IsRequired = false, Name = @"install_app_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.InstallAppResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.InstallAppResponse InstallAppResponse{
      
      // Field 51 has tag 410, written 9A 03.
      get { return _installAppResponse; }
      set { _installAppResponse = value; }
    }

    // uninstall app response
    [global::ProtoBuf.ProtoMember(52, IsRequired = false, Name = @"uninstall_app_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UninstallAppResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UninstallAppResponse UninstallAppResponse{
      
      // Field 52 has tag 418, written A2 03.
      get { return _uninstallAppResponse; }
      set { _uninstallAppResponse = value; }
    }

    // get installed apps list response
    [global::ProtoBuf.ProtoMember(53, IsRequired = false, Name = @"get_installed_apps_list_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetInstalledAppsListResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetInstalledAppsListResponse GetInstalledAppsListResponse{
      
      // Field 53 has tag 426, written AA 03. If the input holds this field twice, protobuf's rule
      // for embedded messages merges the second occurrence into the first instance instead of
      // replacing it.
      get { return _getInstalledAppsListResponse; }
      set { _getInstalledAppsListResponse = value; }
    }

    // get logging status response
    [global::ProtoBuf.ProtoMember(54, IsRequired = false, Name = @"get_logging_status_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetLoggingStatusResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetLoggingStatusResponse GetLoggingStatusResponse{
      
      // Field 54 has tag 434, written B2 03.
      get { return _getLoggingStatusResponse; }
      set { _getLoggingStatusResponse = value; }
    }

    // set logging status reponse
    [global::ProtoBuf.ProtoMember(55, IsRequired = false, Name = @"set_logging_status_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetLoggingStatusResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetLoggingStatusResponse SetLoggingStatusResponse{
      
      // Field 55 has tag 442, written BA 03.
      get { return _setLoggingStatusResponse; }
      set { _setLoggingStatusResponse = value; }
    }

    // upload log files response
    [global::ProtoBuf.ProtoMember(56, IsRequired = false, Name = @"upload_log_files_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UploadLogFilesResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UploadLogFilesResponse UploadLogFilesResponse{
      
      // Field 56 has tag 450, written C2 03. Returns null when the field was absent from the
      // input, so check for null before reading its members.
      get { return _uploadLogFilesResponse; }
      set { _uploadLogFilesResponse = value; }
    }

    // set host configuration response
    [global::ProtoBuf.ProtoMember(57, IsRequired = false, Name = @"set_host_configuration_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetHostConfigurationResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetHostConfigurationResponse SetHostConfigurationResponse{
      
      // Field 57 has tag 458, written CA 03.
      get { return _setHostConfigurationResponse; }
      set { _setHostConfigurationResponse = value; }
    }

    // get system load response
    [global::ProtoBuf.ProtoMember(58, IsRequired = false, Name = @"get_system_load_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetSystemLoadResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetSystemLoadResponse GetSystemLoadResponse{
      
      // Field 58 has tag 466, written D2 03.
      get { return _getSystemLoadResponse; }
      set { _getSystemLoadResponse = value; }
    }

    // start app response
    [global::ProtoBuf.ProtoMember(59, IsRequired = false, Name = @"start_app_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartAppResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartAppResponse StartAppResponse{
      
      // Field 59 has tag (59 << 3) | 2 = 474. 474 & 0x7F = 90 becomes DA with the continuation
      // bit, and 474 >> 7 = 3, giving DA 03.
      get { return _startAppResponse; }
      set { _startAppResponse = value; }
    }

    // Get frequency list response
    [global::ProtoBuf.ProtoMember(60, IsRequired = false, Name = @"get_frequency_list_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetFrequencyListResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetFrequencyListResponse GetFrequencyListResponse{
      
      // Field 60 has tag 482, written E2 03.
      get { return _getFrequencyListResponse; }
      set { _getFrequencyListResponse = value; }
    }

    // set frequency list response
    [global::ProtoBuf.ProtoMember(61, IsRequired = false, Name = @"set_frequency_list_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetFrequencyListResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetFrequencyListResponse SetFrequencyListResponse{
      
      // Field 61 has tag 490, written EA 03.
      get { return _setFrequencyListResponse; }
      set { _setFrequencyListResponse = value; }
    }

    // get launcher package name response
    [global::ProtoBuf.ProtoMember(62, IsRequired = false, Name = @"get_launcher_packagename_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetLauncherPackagenameResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetLauncherPackagenameResponse GetLauncherPackagenameResponse{
      
      // Field 62 has tag 498, written F2 03.
      get { return _getLauncherPackagenameResponse; }
      set { _getLauncherPackagenameResponse = value; }
    }

    // set launcher package name response
    [global::ProtoBuf.ProtoMember(63, IsRequired = false, Name = @"set_launcher_packagename_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetLauncherPackagenameResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetLauncherPackagenameResponse SetLauncherPackagenameResponse{
      
      // Field 63 has tag 506, written FA 03. This is the last number whose tag ends in 03; from 64
      // the second byte becomes 04.
      get { return _setLauncherPackagenameResponse; }
      set { _setLauncherPackagenameResponse = value; }
    }

    // set credentials response
    [global::ProtoBuf.ProtoMember(64, IsRequired = false, Name = @"set_credentials_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetCredentialsResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetCredentialsResponse SetCredentialsResponse{
      
      // Field 64 has tag (64 << 3) | 2 = 514, written 82 04.
      get { return _setCredentialsResponse; }
      set { _setCredentialsResponse = value; }
    }

    // take screenshot response
    [global::ProtoBuf.ProtoMember(65, IsRequired = false, Name = @"take_screenshot_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.TakeScreenshotResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.TakeScreenshotResponse TakeScreenshotResponse{
      
      // Field 65 has tag 522, written 8A 04.
      get { return _takeScreenshotResponse; }
      set { _takeScreenshotResponse = value; }
    }

    // upload screenshots response
    [global::ProtoBuf.ProtoMember(66, IsRequired = false, Name = @"upload_screenshots_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UploadScreenshotsResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UploadScreenshotsResponse UploadScreenshotsResponse{
      
      // Field 66 has tag 530, written 92 04.
      get { return _uploadScreenshotsResponse; }
      set { _uploadScreenshotsResponse = value; }
    }

    // get installed keys response
    [global::ProtoBuf.ProtoMember(67, IsRequired = false, Name = @"get_installed_keys_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetInstalledKeysResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetInstalledKeysResponse GetInstalledKeysResponse{
      
      // Field 67 has tag 538, written 9A 04.
      get { return _getInstalledKeysResponse; }
      set { _getInstalledKeysResponse = value; }
    }

    // update radio response
    [global::ProtoBuf.ProtoMember(68, IsRequired = false, Name = @"update_radio_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UpdateRadioResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.UpdateRadioResponse UpdateRadioResponse{
      
      // Field 68 has tag 546, written A2 04.
      get { return _updateRadioResponse; }
      set { _updateRadioResponse = value; }
    }

    // show screen response
    [global::ProtoBuf.ProtoMember(69, IsRequired = false, Name = @"show_screen_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ShowScreenResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ShowScreenResponse ShowScreenResponse{
      
      // Field 69 has tag 554, written AA 04.
      get { return _showScreenResponse; }
      set { _showScreenResponse = value; }
    }

    // get install status response
    [global::ProtoBuf.ProtoMember(70, IsRequired = false, Name = @"get_install_status_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetInstallStatusResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetInstallStatusResponse GetInstallStatusResponse{
      
      // Field 70 has tag 562, written B2 04.
      get { return _getInstallStatusResponse; }
      set { _getInstallStatusResponse = value; }
    }

    // get cradle info response
    [global::ProtoBuf.ProtoMember(71, IsRequired = false, Name = @"get_cradle_info_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetCradleInfoResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetCradleInfoResponse GetCradleInfoResponse{
      
      // Field 71 has tag 570, written BA 04.
      get { return _getCradleInfoResponse; }
      set { _getCradleInfoResponse = value; }
    }

    // set cradle info response
    [global::ProtoBuf.ProtoMember(72, IsRequired = false, Name = @"set_cradle_info_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetCradleInfoResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetCradleInfoResponse SetCradleInfoResponse{
      
      // Field 72 has tag 578, written C2 04.
      get { return _setCradleInfoResponse; }
      set { _setCradleInfoResponse = value; }
    }

    // send generic response
    [global::ProtoBuf.ProtoMember(73, IsRequired = false, Name = @"send_generic_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SendGenericResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SendGenericResponse SendGenericResponse{
      
      // Field 73 has tag 586, written CA 04.
      get { return _sendGenericResponse; }
      set { _sendGenericResponse = value; }
    }

    // get mac addresses response
    [global::ProtoBuf.ProtoMember(74, IsRequired = false, Name = @"get_mac_addresses_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetMacAddressesResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetMacAddressesResponse GetMacAddressesResponse{
      
      // Field 74 has tag 594, written D2 04.
      get { return _getMacAddressesResponse; }
      set { _getMacAddressesResponse = value; }
    }

    // factory reset response
    [global::ProtoBuf.ProtoMember(75, IsRequired = false, Name = @"factory_reset_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.FactoryResetResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.FactoryResetResponse FactoryResetResponse{
      
      // Field 75 has tag 602, written DA 04.
      get { return _factoryResetResponse; }
      set { _factoryResetResponse = value; }
    }

    // get current radio mode response
    [global::ProtoBuf.ProtoMember(76, IsRequired = false, Name = @"get_current_radio_mode_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetCurrentRadioModeResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetCurrentRadioModeResponse GetCurrentRadioModeResponse{
      
      // Field 76 has tag 610, written E2 04.
      get { return _getCurrentRadioModeResponse; }
      set { _getCurrentRadioModeResponse = value; }
    }

    // set date time response
    [global::ProtoBuf.ProtoMember(77, IsRequired = false, Name = @"set_date_time_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetDateTimeResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetDateTimeResponse SetDateTimeResponse{
      
      // Field 77 has tag 618, written EA 04.
      get { return _setDateTimeResponse; }
      set { _setDateTimeResponse = value; }
    }

    // get classic device info response
    [global::ProtoBuf.ProtoMember(78, IsRequired = false, Name = @"get_classic_device_information_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetClassicDeviceInformationResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetClassicDeviceInformationResponse GetClassicDeviceInformationResponse{
      
      // Field 78 has tag 626, written F2 04. The wire Name spells out "information" while the
      // inline comment says "info"; neither affects the binary format.
      get { return _getClassicDeviceInformationResponse; }
      set { _getClassicDeviceInformationResponse = value; }
    }

    // stop app response
    [global::ProtoBuf.ProtoMember(79, IsRequired = false, Name = @"stop_app_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StopAppResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StopAppResponse StopAppResponse{
      
      // Field 79 has tag 634, written FA 04.
      get { return _stopAppResponse; }
      set { _stopAppResponse = value; }
    }

    // get paired BT devices response
    [global::ProtoBuf.ProtoMember(80, IsRequired = false, Name = @"get_paired_bt_devices_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetPairedBtDevicesResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetPairedBtDevicesResponse GetPairedBtDevicesResponse{
      
      // Field 80 has tag (80 << 3) | 2 = 642, written 82 05.
      get { return _getPairedBtDevicesResponse; }
      set { _getPairedBtDevicesResponse = value; }
    }

    // connect BT SPP response
    [global::ProtoBuf.ProtoMember(81, IsRequired = false, Name = @"connect_bt_spp_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ConnectBtSppResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ConnectBtSppResponse ConnectBtSppResponse{
      
      // Field 81 has tag 650, written 8A 05.
      get { return _connectBtSppResponse; }
      set { _connectBtSppResponse = value; }
    }

    // send BT SPP data response
    [global::ProtoBuf.ProtoMember(82, IsRequired = false, Name = @"send_bt_spp_data_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SendBtSppDataResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SendBtSppDataResponse SendBtSppDataResponse{
      
      // Field 82 has tag 658, written 92 05.
      get { return _sendBtSppDataResponse; }
      set { _sendBtSppDataResponse = value; }
    }

    // disconnect BT SPP response
    [global::ProtoBuf.ProtoMember(83, IsRequired = false, Name = @"disconnect_bt_spp_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.DisconnectBtSppResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.DisconnectBtSppResponse DisconnectBtSppResponse{
      
      // Field 83 has tag 666, written 9A 05. Numbers 84 to 89 are not declared here, so input
      // using them is kept in the extension object.
      get { return _disconnectBtSppResponse; }
      set { _disconnectBtSppResponse = value; }
    }

    // reboot handheld response
    [global::ProtoBuf.ProtoMember(90, IsRequired = false, Name = @"reboot_handheld_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.RebootHandheldResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.RebootHandheldResponse RebootHandheldResponse{
      
      // Field 90 has tag (90 << 3) | 2 = 722, written D2 05.
      get { return _rebootHandheldResponse; }
      set { _rebootHandheldResponse = value; }
    }

    // get api level response
    [global::ProtoBuf.ProtoMember(91, IsRequired = false, Name = @"get_api_level_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetApiLevelResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetApiLevelResponse GetApiLevelResponse{
      
      // Field 91 has tag 730, written DA 05.
      get { return _getApiLevelResponse; }
      set { _getApiLevelResponse = value; }
    }

    // set comm mode response
    [global::ProtoBuf.ProtoMember(92, IsRequired = false, Name = @"set_comm_mode_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetCommModeResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetCommModeResponse SetCommModeResponse{
      
      // Field 92 has tag 738, written E2 05.
      get { return _setCommModeResponse; }
      set { _setCommModeResponse = value; }
    }

    // set max emulation codepage response
    [global::ProtoBuf.ProtoMember(93, IsRequired = false, Name = @"set_max_emulation_codepage_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetMaxEmulationCodepageResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetMaxEmulationCodepageResponse SetMaxEmulationCodepageResponse{
      
      // Field 93 has tag 746, written EA 05.
      get { return _setMaxEmulationCodepageResponse; }
      set { _setMaxEmulationCodepageResponse = value; }
    }

    // start msr session response
    [global::ProtoBuf.ProtoMember(94, IsRequired = false, Name = @"start_msr_session_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartMsrSessionResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartMsrSessionResponse StartMsrSessionResponse{
      
      // Field 94 has tag 754, written F2 05.
      get { return _startMsrSessionResponse; }
      set { _startMsrSessionResponse = value; }
    }

    // start msr auth response
    [global::ProtoBuf.ProtoMember(95, IsRequired = false, Name = @"start_msr_auth_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartMsrAuthResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartMsrAuthResponse StartMsrAuthResponse{
      
      // Field 95 has tag 762, written FA 05.
      get { return _startMsrAuthResponse; }
      set { _startMsrAuthResponse = value; }
    }

    // start host auth response
    [global::ProtoBuf.ProtoMember(96, IsRequired = false, Name = @"start_host_auth_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartHostAuthResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartHostAuthResponse StartHostAuthResponse{
      
      // Field 96 has tag (96 << 3) | 2 = 770, written 82 06.
      get { return _startHostAuthResponse; }
      set { _startHostAuthResponse = value; }
    }

    // start msr read response
    [global::ProtoBuf.ProtoMember(97, IsRequired = false, Name = @"start_msr_read_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartMsrReadResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.StartMsrReadResponse StartMsrReadResponse{
      
      // Field 97 has tag 778, written 8A 06.
      get { return _startMsrReadResponse; }
      set { _startMsrReadResponse = value; }
    }

    // cancel msr session response
    [global::ProtoBuf.ProtoMember(98, IsRequired = false, Name = @"cancel_msr_session_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.CancelMsrSessionResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.CancelMsrSessionResponse CancelMsrSessionResponse{
      
      // Field 98 has tag 786, written 92 06.
      get { return _cancelMsrSessionResponse; }
      set { _cancelMsrSessionResponse = value; }
    }

    // get network config response
    [global::ProtoBuf.ProtoMember(99, IsRequired = false, Name = @"get_network_config_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetNetworkConfigResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetNetworkConfigResponse GetNetworkConfigResponse{
      
      // Field 99 has tag 794, written 9A 06.
      get { return _getNetworkConfigResponse; }
      set { _getNetworkConfigResponse = value; }
    }

    // get light sensor response
    [global::ProtoBuf.ProtoMember(100, IsRequired = false, Name = @"get_light_sensor_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetLightSensorResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetLightSensorResponse GetLightSensorResponse{
      
      // Field 100 has tag 802, written A2 06.
      get { return _getLightSensorResponse; }
      set { _getLightSensorResponse = value; }
    }

    // set radio band response
    [global::ProtoBuf.ProtoMember(101, IsRequired = false, Name = @"set_radio_band_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetRadioBandResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.SetRadioBandResponse SetRadioBandResponse{
      
      // Field 101 has tag 810, written AA 06.
      get { return _setRadioBandResponse; }
      set { _setRadioBandResponse = value; }
    }

    // get radio band response
    [global::ProtoBuf.ProtoMember(105, IsRequired = false, Name = @"get_radio_band_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetRadioBandResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.GetRadioBandResponse GetRadioBandResponse{
      
      // Declared between 101 and 102, but the number 105 identifies it on the wire, not its place
      // in the class. Its tag is 842, written CA 06.
      get { return _getRadioBandResponse; }
      set { _getRadioBandResponse = value; }
    }

    // create directory response
    [global::ProtoBuf.ProtoMember(102, IsRequired = false, Name = @"create_directory_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.CreateDirectoryResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.CreateDirectoryResponse CreateDirectoryResponse{
      
      // Field 102 has tag 818, written B2 06.
      get { return _createDirectoryResponse; }
      set { _createDirectoryResponse = value; }
    }

    // remove directory response
    [global::ProtoBuf.ProtoMember(103, IsRequired = false, Name = @"remove_directory_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.RemoveDirectoryResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.RemoveDirectoryResponse RemoveDirectoryResponse{
      
      // Field 103 has tag 826, written BA 06.
      get { return _removeDirectoryResponse; }
      set { _removeDirectoryResponse = value; }
    }

    // list directory response
    [global::ProtoBuf.ProtoMember(104, IsRequired = false, Name = @"list_directory_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ListDirectoryResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ListDirectoryResponse ListDirectoryResponse{
      
      // Field 104 has tag 834, written C2 06.
      get { return _listDirectoryResponse; }
      set { _listDirectoryResponse = value; }
    }


    // zip response
    [global::ProtoBuf.ProtoMember(106, IsRequired = false, Name = @"zip_response", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ZipResponse))]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.ZipResponse ZipResponse{
      
      // Field 106 is the highest number in the envelope. Its tag is (106 << 3) | 2 = 850: 850 &
      // 0x7F = 82 becomes D2 with the continuation bit, and 850 >> 7 = 6, giving D2 06.
      get { return _zipResponse; }
      set { _zipResponse = value; }
    }

    /// <summary>
    /// Explicit IExtensible implementation that protobuf-net calls to reach unknown-field storage.
    /// With createIfMissing false it returns the current extensionObject, which may be null. With
    /// true it creates one through the ref argument, so the first unknown field read allocates it
    /// and later ones reuse it.
    /// </summary>
    global::ProtoBuf.IExtension ProtoBuf.IExtensible.GetExtensionObject(bool createIfMissing)
    {return global::ProtoBuf.Extensible.GetExtensionObject(ref extensionObject, createIfMissing);}
  }



  /// <summary>
  /// GetDeviceInfoRequest declares no fields, so an instance without extension data serializes to
  /// zero bytes. Sent as a sub-message, it takes just its tag and a 00 length, and its type alone
  /// carries the meaning.
  /// </summary>
  [global::System.Serializable, global::ProtoBuf.ProtoContract(Name=@"GetDeviceInfoRequest")]
  internal class GetDeviceInfoRequest : global::ProtoBuf.IExtensible
  {
    private global::ProtoBuf.IExtension extensionObject;
    /// <summary>
    /// The extension object is the only per-instance state this class has, and it is created lazily
    /// as in Response.
    /// </summary>
    global::ProtoBuf.IExtension ProtoBuf.IExtensible.GetExtensionObject(bool createIfMissing)
    {return global::ProtoBuf.Extensible.GetExtensionObject(ref extensionObject, createIfMissing);}
  }



  /// <summary>
  /// Holds device identity strings, an enum and an integer counter; Response carries it at field 1.
  /// The backing fields are declared in a different order from their field numbers (_deviceType
  /// comes first but is field 5), and only the numbers matter on the wire.
  /// </summary>
  [global::System.Serializable, global::ProtoBuf.ProtoContract(Name=@"GetDeviceInfoResponse")]
  internal class GetDeviceInfoResponse : global::ProtoBuf.IExtensible
  {
    
    /// <summary>
    /// Has no initializer, so it starts at the enum's zero value. DefaultValue names STANDARD, so a
    /// value equal to STANDARD is left out when writing, and a reader keeps whatever this field
    /// held before reading.
    /// </summary>
    private Com.Fenvivia.Danube.Systemcenteragent.Protobuf.DeviceType _deviceType;
    /// <summary>
    /// Each string starts as an empty string, matching its DefaultValue(""), so an untouched
    /// property reads as empty rather than null. Empty strings are skipped when writing, so a peer
    /// cannot tell an empty value from a missing one.
    /// </summary>
    private string _deviceName = "";
    private string _fenviviaReleaseVersion = "";
    private string _fingerprint = "";
    private string _systemCenterAgentVersion = "";
    private string _serialNumber = "";
    /// <summary>
    /// Starts at zero and, because its DefaultValue is zero, is omitted when zero.
    /// </summary>
    private int _settingsCounter;

    private global::ProtoBuf.IExtension extensionObject;

    // device name
    [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name = @"device_name", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue("")]
    public string DeviceName{
      
      // Field 1, tag 0x0A. Strings are written as UTF-8 with a byte-count prefix, so DeviceName =
      // "abc" writes 0A 03 61 62 63, and a name with multi-byte characters gets a length larger
      // than its character count. A null value is left out when writing.
      get { return _deviceName; }
      set { _deviceName = value; }
    }

    // fenvivia release version
    [global::ProtoBuf.ProtoMember(2, IsRequired = false, Name = @"fenvivia_release_version", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue("")]
    public string FenviviaReleaseVersion{
      
      // Field 2, wire type 2, tag 0x12.
      get { return _fenviviaReleaseVersion; }
      set { _fenviviaReleaseVersion = value; }
    }

    // fingerprint
    [global::ProtoBuf.ProtoMember(3, IsRequired = false, Name = @"fingerprint", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue("")]
    public string Fingerprint{
      
      // Field 3, tag 0x1A.
      get { return _fingerprint; }
      set { _fingerprint = value; }
    }

    // system center agent version
    [global::ProtoBuf.ProtoMember(4, IsRequired = false, Name = @"system_center_agent_version", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue("")]
    public string SystemCenterAgentVersion{
      
      // Field 4, tag 0x22.
      get { return _systemCenterAgentVersion; }
      set { _systemCenterAgentVersion = value; }
    }
    
    // device type
    [global::ProtoBuf.ProtoMember(5, IsRequired = false, Name = @"deviceType", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
    [global::System.ComponentModel.DefaultValue(Com.Fenvivia.Danube.Systemcenteragent.Protobuf.DeviceType.STANDARD)]
    public Com.Fenvivia.Danube.Systemcenteragent.Protobuf.DeviceType DeviceType{
      
      // The enum is written as a varint of its underlying integer under tag (5 << 3) | 0 = 0x28.
      get { return _deviceType; }
      set { _deviceType = value; }
    }

    // serial number
    [global::ProtoBuf.ProtoMember(6, IsRequired = false, Name = @"serial_number", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue("")]
    public string SerialNumber{
      
      // Field 6, tag (6 << 3) | 2 = 0x32.
      get { return _serialNumber; }
      set { _serialNumber = value; }
    }

    // settings counter
    [global::ProtoBuf.ProtoMember(7, IsRequired = false, Name = @"settings_counter", DataFormat = global::ProtoBuf.DataFormat.TwosComplement)]
    [global::System.ComponentModel.DefaultValue(default(int))]
    public int SettingsCounter{
      
      // TwosComplement writes a plain varint under tag 0x38. 300 becomes 38 AC 02: 300 & 0x7F =
      // 0x2C plus the continuation bit gives AC, and 300 >> 7 = 2. A negative value such as -1
      // sign-extends to ten value bytes, nine FF then 01.
      get { return _settingsCounter; }
      // Incoming values are stored as read, with no range check in this class.
      set { _settingsCounter = value; }
    }

    /// <summary>
    /// Keeps fields this contract does not declare, such as a field 8, so they survive a round
    /// trip.
    /// </summary>
    global::ProtoBuf.IExtension ProtoBuf.IExtensible.GetExtensionObject(bool createIfMissing)
    {return global::ProtoBuf.Extensible.GetExtensionObject(ref extensionObject, createIfMissing);}
  }

  /// <summary>
  /// Result holds a flag and a text, but the class does not tie them together: Error can be false
  /// with non-empty ErrorText, or true with empty text, and callers decide how to read such
  /// combinations.
  /// </summary>
  [global::System.Serializable, global::ProtoBuf.ProtoContract(Name=@"Result")]
  internal class Result : global::ProtoBuf.IExtensible
  {
    
    /// <summary>
    /// Starts false, and DefaultValue is false, so a success Result writes nothing for this field,
    /// and an absent field reads back as false.
    /// </summary>
    private bool _error;
    private string _errorText = "";
    private global::ProtoBuf.IExtension extensionObject;

    // error
    [global::ProtoBuf.ProtoMember(1, IsRequired = false, Name = @"error", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue(default(bool))]
    public bool Error{
      
      // Field 1 is written as a varint bool, so true encodes as 08 01.
      get { return _error; }
      set { _error = value; }
    }

    // error text
    [global::ProtoBuf.ProtoMember(2, IsRequired = false, Name = @"error_text", DataFormat = global::ProtoBuf.DataFormat.Default)]
    [global::System.ComponentModel.DefaultValue("")]
    public string ErrorText{
      
      // Field 2, tag 0x12. ErrorText = "x" adds 12 01 78, so a failed Result with that text
      // encodes as 08 01 12 01 78 in total.
      get { return _errorText; }
      set { _errorText = value; }
    }

    /// <summary>
    /// Lets a Result that is read and written again keep any members this contract does not
    /// declare.
    /// </summary>
    global::ProtoBuf.IExtension ProtoBuf.IExtensible.GetExtensionObject(bool createIfMissing)
    {return global::ProtoBuf.Extensible.GetExtensionObject(ref extensionObject, createIfMissing);}
  }
}
