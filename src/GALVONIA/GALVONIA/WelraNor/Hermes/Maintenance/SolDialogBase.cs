/*
 * Defines the contract for showing and hiding setup dialogs, the codes that name each dialog, and
 * the codes a dialog exits with. A caller passes a SetupDialog value to ShowSetup, may close the
 * dialog with HideSetup, and learns how it ended through the SetupExited event. Each dialog code
 * packs a group into the high byte and a dialog index into the low byte, so one int carries both.
 */
using System;
using GALVONIA.WelraNor.Hermes.Messaging;
using GALVONIA.WelraNor.Hermes.Ordercard;
using GALVONIA.WelraNor.Hermes.Test;
using GALVONIA.WelraNor.Hermes.Display;
using GALVONIA.WelraNor.Hermes.Tilt;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.Hermes.Transflective;
using GALVONIA.WelraNor.Hermes.FileTransfer;
using GALVONIA.WelraNor.Hermes.Sound;
using GALVONIA.WelraNor.Hermes.BeltPrinter;
using GALVONIA.WelraNor.Hermes.SCParser.B2P;
using GALVONIA.WelraNor.Hermes.SCParser;
using GALVONIA.WelraNor.Hermes.ApplicationLayer;
using GALVONIA.WelraNor.Hermes.Battery;
using GALVONIA.WelraNor.Hermes.Radio;
using GALVONIA.WelraNor.Hermes.Customer.BeltPrinter.Impact;
using GALVONIA.WelraNor.Hermes.StorageCapacity;

namespace GALVONIA.WelraNor.Hermes.Maintenance
{
  public interface ISetup
  {
    void ShowSetup(SetupDialog dialog);
    void HideSetup();
    event EventHandler<SetupExitedEventArgs> SetupExited;
  }

  /// <summary>
  /// In C# the shift binds tighter than the OR, so 1 &lt;&lt; 8 | 1 is (1 &lt;&lt; 8) | 1 = 257 and
  /// 2 &lt;&lt; 8 | 1 = 513. Dividing a code by 256 gives its group (1 or 2), and the remainder
  /// gives its index. Low-byte indexes 7, 10 and 25 are not used in group 1.
  /// </summary>
  public enum SetupDialog : int
  {
    // ########################################################################
    // NORMAL SETUP: Messaging allowed

    /// <summary>
    /// Main Menu of normal setup
    /// </summary>
    NormalSetupMainForm = 1 << 8 | 1,

    /// <summary>
    /// About
    /// </summary>
    NormalSetupAbout = 1 << 8 | 2,
    NormalSetupAboutAdditionalInfo = 1 << 8 | 3,

    /// <summary>
    /// Settings
    /// </summary>
    NormalSetupSettings = 1 << 8 | 4,
    NormalSetupDisplaySettings = 1 << 8 | 5,

    /// <summary>
    /// Battery
    /// </summary>
    NormalSetupBattery = 1 << 8 | 6,
    NormalSetupBatteryLEDInfo = 1 << 8 | 8,

    /// <summary>
    /// Radio
    /// </summary>
    NormalSetupRadio = 1 << 8 | 9,
    NormalSetupConnectionsLEDInfo = 1 << 8 | 27,

    /// <summary>
    /// Test selection menu
    /// </summary>
    NormalSetupTest = 1 << 8 | 11,
    NormalSetupPingTest = 1 << 8 | 12,
    NormalSetupLEDTest = 1 << 8 | 13,
    NormalSetupDisplayTest = 1 << 8 | 14,
    NormalSetupTouchTest = 1 << 8 | 15,
    NormalSetupTouchInfo = 1 << 8 | 16,
    NormalSetupTiltSensorTest = 1 << 8 | 17,
    NormalSetupBeltPrinterTest = 1 << 8 | 18,
    NormalSetupOrdercardTest = 1 << 8 | 19,
    NormalSetupMSRTest = 1 << 8 | 20,
    NormalSetupMessages = 1 << 8 | 21,
    NormalSetupMessagesInBox = 1 << 8 | 22,
    NormalSetupMessagesSentMail = 1 << 8 | 23,
    NormalSetupMessagesNew = 1 << 8 | 24,
    NormalSetupConnectBeltPrinter = 1 << 8 | 26,
    NormalSetupSDCardTest = 1 << 8 | 28,
    NormalSetupNFCTest = 1 << 8 | 29,

    // ########################################################################
    // EXTENDED SETUP: Messaging NOT allowed
    ExtendedSetupMainForm = 2 << 8 | 1,
    ExtendedSetupConnections = 2 << 8 | 2,
    ExtendedSetupIPSettings = 2 << 8 | 3,
    ExtendedSetupRadio = 2 << 8 | 4,
    ExtendedSetupRadioTest = 2 << 8 | 5,
    ExtendedSetupChannelSettings = 2 << 8 | 6,
    ExtendedSetupApplicationSettings = 2 << 8 | 7,
    ExtendedSetupApplicationSettingsInfo = 2 << 8 | 8,
    ExtendedSetupGeneral = 2 << 8 | 9,
    ExtendedSetupTiltFlipStandbySettings = 2 << 8 | 10,
    ExtendedSetupStorageCapacity = 2 << 8 | 11,
    ExtendedSetupDownloadBeltPrinter = 2 << 8 | 12,
    ExtendedSetupDownloadBeltPrinterImages = 2 << 8 | 13,
    ExtendedSetupBeltPrinterFonts = 2 << 8 | 14,
    ExtendedSetupDownloadBeltPrinterImportantInfo = 2 << 8 | 15,
    /// <summary>
    /// SlideShow and TouchCalibration have no initializer, so each takes the previous value plus
    /// one: 527 + 1 = 528, then 529, which keeps both in group 2. Inserting a member before them
    /// shifts both values.
    /// </summary>
    ExtendedSetupSlideShow,
    ExtendedSetupTouchCalibration
  }

  /// <summary>
  /// The values are Cancelled 0, Accepted 1, ClosedByHost 3 and Ignored 255. Value 2 is unassigned,
  /// so an integer cast to this type may match no named member.
  /// </summary>
  public enum SetupExitMode : int
  {
    /// <summary>
    /// User pressed CANCEL button in dialog
    /// </summary>
    Cancelled,

    /// <summary>
    /// User pressed the OK-Button
    /// </summary>
    Accepted,

    /// <summary>
    /// The application has been closed by the host request 
    /// </summary>
    ClosedByHost = 3,

    /// <summary>
    /// Unitialized value
    /// </summary>
    Ignored = 0xff
  }
}
