using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Common;
using GALVONIA.WelraNor.Hermes.PowerManagement;

namespace GALVONIA.WelraNor.Hermes.Maintenance
{
  /// <summary>
  /// This interface provides all necessary functionality for maintanance
  /// stuff, such as downloading firmware updates, doing maintanance programming
  /// on the HERMES and receiving and sending messges from the delivery boy.
  /// </summary>
  interface IMaintenance : IDisposable, IHermesService, ISetup
  {
    event EventHandler<ReceivedMessageEventArgs> MessageReceived;
    event EventHandler<MessageConfirmedByDeviceEventArgs> MessageConfirmedByDevice;
    event EventHandler<UidReceivedEventArgs> UidReceived;
    event EventHandler<MeasuredBrightnessEventArgs> MeasuredBrightness;
    event EventHandler<BrightnessEventArgs> ReceivedBrightness;

    #region Firmware update

    void StartUpdateDownload();
    void UpdateDownloadFinished(string path);
    void AbortUpdateDownload(byte reason);
    void UpdateDownloadProgress(byte percent);
    #endregion

    #region Messaging

    /// <summary>
    /// activates messaging on the terminal (receive message and send pre defined
    /// messages to the base)
    /// </summary>
    void EnableMessaging();

    /// <summary>
    /// sends a message to the specified email/super address
    /// </summary>
    /// <param name="address"></param>
    /// <param name="text"></param>
    void SendMessage(string address, string text);

    void SendMessage(ushort id, string address, string text);

    #endregion

    #region Device Control

    /// <summary>
    /// restart SOL 22 software on target device
    /// </summary>
    void RestartSol();

    /// <summary>
    /// erase all user data on the device
    /// </summary>
    void EraseUserData();

    /// <summary>
    /// write UID to device
    /// </summary>
    /// <param name="uid"></param>
    void SetUid(IList<byte> uid);

    /// <summary>
    /// read UID from device
    /// </summary>
    void GetUid();

    /// <summary>
    /// Display parameters to adjust transflective display for indoor usage
    /// </summary>
    /// <param name="parameters"></param>
    void SetDisplayParameters(double[] parameters);
    #endregion

    #region Eprom
    void HandleEprom(EpromAction action);
    #endregion

    #region Brightness

    void MeasureBrightness();
    void SetBrightnessCalibration(double E0, double slope);
    void GetBrightness();
    #endregion
  }
}
