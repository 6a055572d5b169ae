/*
 * Groups the device service: six properties expose the status bar, battery, plain MSR, NFC, Hitag
 * and barcode scanner subsystems, three methods enable flip-state, power-state and button events,
 * SetFriendlyException is a separate call, and three events carry the matching changes.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.DeviceService
{
    [CLSCompliant(true)]
    public interface IDeviceService
    {
        IStatusBar StatusBar
        {
            get;
        }

        IBattery Battery
        { 
            get; 
        }

        IPlainMSR MSR
        {
            get;
        }

        INFC NFC
        {
            get;
        }

        Hermes.Hitag.IHitag Hitag
        {
            get;
        }

        BarcodeScanner.IBarcodeScanner BarcodeScanner
        {
            get;
        }

        void EnableFlipStateEvents();
        void EnablePowerStateEvents();
        /// <summary>
        /// params lets callers list any number of button event types, including none.
        /// </summary>
        void EnableGalvonia7ButtonsEvents(params Galvonia7ButtonEventType[] types);
        void SetFriendlyException();

        event EventHandler<FlipStateChangedEventArgs> FlipStateChanged;
        event EventHandler<PowerStateChangedEventArgs> PowerStateChanged;
        event EventHandler<Galvonia7ButtonStateChangedEventArgs> Galvonia7ButtonStateChanged;
    }
}
