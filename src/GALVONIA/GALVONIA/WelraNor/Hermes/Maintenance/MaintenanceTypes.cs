/*
 * Maintenance service codes: EPROM write steps, a uint brightness status, and one byte enum mixing
 * commands and messages.
 */
namespace GALVONIA.WelraNor.Hermes.Maintenance
{
    internal enum EpromAction
    {
        InitWriteToEprom = 0x01,
        WriteToEprom = 0x02
    }

    /// <summary>
    /// uint-based, unlike the byte enums beside it.
    /// </summary>
    internal enum GetBrightnessStatus : uint
    {
        Success = 0x00,
        NotCalibrated = 0x01
    }

    /// <summary>
    /// Several names share values (0xEB, 0x01, 0x02, 0xD0, 0xD2), so such pairs compare equal and
    /// Enum.ToString may return either name.
    /// </summary>
    internal enum HermesMaintenanceCommand : byte
    {
        StartUpdateDownload = 0xFF,
        UpdateDownLoadFinished = 0xFE,
        AbortUpdateDownLoad = 0xFD,
        UpdateDownloadProgress = 0xFC,
        RestartSol = 0xF0,
        EraseUserData = 0xF1,
        SetUid = 0xEF,
        GetUid = 0xEE,
        SetDisplayParameters = 0xED,
        HandleEprom = 0xEC,
        MeasureBrightness = 0xEB,
        MeasuredBrightness = 0xEB,
        SetBrightnessCalibration = 0xEA,
        GetBrightness = 0xE9,
        Brightness = 0xE8,
        ShowSetup = 0x01,
        HideSetup = 0x02,
        SetupExited = 0x01,
        SetMarker = 0x02,
        SendMessage = 0xD0,
        EnableMessaging = 0xD1,
        SendMessageWithId = 0xD2,
        ReceiveMessage = 0xD0,
        MessageConfirmedByDevice = 0xD2
    }
}
