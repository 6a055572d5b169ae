// Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer), which
// can't be had here: a plain control with the members Back end's callers use. It plays nothing;
// it keeps the media URL its callers set.
using System.ComponentModel;
using System.Windows.Forms;

namespace AxWMPLib
{
    /// <summary>The player's new play state (1 stopped, 3 playing, ...).</summary>
    public class _WMPOCXEvents_PlayStateChangeEvent
    {
        public int newState;
        public _WMPOCXEvents_PlayStateChangeEvent(int newState) { this.newState = newState; }
    }

    public class AxWindowsMediaPlayer : Control, ISupportInitialize
    {
        private readonly WMPLib.IWMPControls controls = new WMPLib.IWMPControls();

        /// <summary>The control's saved ActiveX state (kept, not read).</summary>
        public AxHost.State OcxState { get; set; }

        /// <summary>The media to play.</summary>
        public string URL
        {
            get { return controls.CurrentUrl; }
            set { controls.CurrentUrl = value ?? ""; }
        }

        public WMPLib.IWMPControls Ctlcontrols { get { return controls; } }

        /// <summary>The player's own controls shown ("full", "none", ...), kept for the callers.</summary>
        public string uiMode { get; set; } = "full";

        /// <summary>Closes the current media: the player holds none after it.</summary>
        public void close() { URL = ""; }

        /// <summary>The player's settings (volume), kept for the callers to read back.</summary>
        public WMPLib.IWMPSettings settings { get; } = new WMPLib.IWMPSettings();

        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace WMPLib
{
    /// <summary>Stand-in for the player's transport controls: there is no player, so they
    /// play nothing.</summary>
    public class IWMPControls
    {
        internal string CurrentUrl = "";

        public void play() { }
        public void pause() { }
        public void stop() { }
    }

    /// <summary>Stand-in for the player's settings: the volume (0-100) its callers set.</summary>
    public class IWMPSettings
    {
        public int volume { get; set; } = 50;
    }
}
