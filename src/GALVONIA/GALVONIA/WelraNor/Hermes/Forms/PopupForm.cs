using System;
using GALVONIA.WelraNor.Hermes.Commands;
using System.Drawing;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>
    /// Base class of a Form that should be displayed as a popup form
    /// </summary>
    [FormType(FormType.Popup)]
    internal class PopupForm : Form
    {
        /// <summary>
        /// The default width of a popup form
        /// </summary>
        internal const int DefaultWidth = 100;
        /// <summary>
        /// The default height of a popup form
        /// </summary>
        internal const int DefaultHeight = 100;

        /// <summary>
        /// An event fired when the popup form has been cancelled
        /// </summary>
        public event EventHandler PopupCancelled;

        /// <summary>
        /// Any new PopupForm must be created within the context of a HermesDevice
        /// </summary>
        /// <param name="device"></param>
        public PopupForm(IHermesDevice device)
            : base(device)
        {
        }

        /// <summary>
        /// Constructor being used by C# client
        /// </summary>
        /// <param name="frontend"></param>
        /// <param name="id"></param>
        /// <param name="name"></param>
        internal PopupForm(IFrontend frontend, int id, string name)
            : base(frontend, id, name)
        {
        }

        /// <summary>
        /// Decodes a CommandBlock being received
        /// </summary>
        /// <param name="data"></param>
        /// <returns></returns>
        internal override bool DecodeReceivedCommandBlock(ICommandBlock data)
        {
            bool result = false;
            if (ID == data.ID)
            {
                byte header = data.CommandData[0];
                switch (header)
                {
                    default:
                        base.DecodeReceivedCommandBlock(data);
                        result = true;
                        break;
                    case (byte)HermesFrontendCommand.CANCEL_POPUP:
                        OnPopupCancelled();
                        result = true;
                        break;
                }
            }
            return result;
        }

        /// <summary>
        /// The size of a popup widget when created
        /// </summary>
        internal override Size InitialSize
        {
            get { return new Size(DefaultWidth, DefaultHeight); }
        }

        /// <summary>
        /// Fires the PopupCancelled event
        /// </summary>
        private void OnPopupCancelled()
        {
            ForceVisible(false);
            if (PopupCancelled != null)
                PopupCancelled(this, new EventArgs());
        }
    }
}
