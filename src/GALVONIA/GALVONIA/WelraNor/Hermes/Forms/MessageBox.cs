using System;
using System.Collections.Generic;

using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Resources;
using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;
using GALVONIA.Utils;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>
    /// MessageBox represents a dialog widget that can show a message and buttons to acknowledge a message.
    /// </summary>
    /// <remarks>
    /// <para><see cref="MessageBox.Text"/> contains the message it must be displayed to the user.</para>
    /// <para><see cref="MessageBox.SetButtons"/> sets the acknowledging buttons that will be draw to the MessageBox form. 
    /// The value is one of the members of <see cref="MessageBoxButtons"/>.</para>
    /// </remarks>
    [FormType(FormType.MessageBox)]
    internal class MessageBox : Widget
    {

        MessageBoxClosedCallback _closedCallback;
        ObjectChangeMonitor<String> _text;
        // -1 MEANS: A TEXT ASSIGNED
        ObjectChangeMonitor<Int32> _textID;

        /// <summary>
        /// This method creates a new <b>MessageBox</b> with the text <i>text</i>
        /// and the button set of <see cref="F:MessageBoxButtons.Ok"/> in a non blocking mode.
        /// </summary>
        /// <param name="device">HermesDevice instance</param>
        /// <param name="text">the text of the message box</param>
        public static void Show(IHermesDevice device, String text)
        {
            Show(device, text, MessageBoxButtons.OKAY, null, null);
        }


        public static void Show(IHermesDevice device, Int32 textID)
        {
            Show(device, textID, MessageBoxButtons.OKAY, null, null);
        }

        /// <summary>
        /// This method creates a new <b>MessageBox</b> with the text <i>text</i>
        /// and the button set with the type <paramref name="buttons"/> in a non blocking mode.
        /// </summary>
        /// <param name="device">HermesDevice instance</param>
        /// <param name="text">the text of the message box</param>
        /// <param name="buttons">buttons of type <see cref="MessageBoxButtons"/></param>
        /// <param name="state">any data that belongs to this callback</param>
        /// <param name="closedCallback">a function of type <see cref="MessageBoxClosedCallback"/> to call if the form is closed</param>
        public static void Show(IHermesDevice device, String text, MessageBoxButtons buttons, Object state, MessageBoxClosedCallback closedCallback)
        {
            MessageBox msgbox = new MessageBox(device);
            msgbox.Text = text;
            msgbox.SetButtons(buttons);
            msgbox.Tag = state;
            msgbox.Show(closedCallback);
        }

        public static void Show(IHermesDevice device, Int32 textID, MessageBoxButtons buttons, Object state, MessageBoxClosedCallback closedCallback)
        {
            MessageBox msgbox = new MessageBox(device);
            msgbox.TextByID = textID;
            msgbox.SetButtons(buttons);
            msgbox.Tag = state;
            msgbox.Show(closedCallback);
        }

        internal MessageBox(IHermesDevice device)
            : base(((GALVONIA.WelraNor.Devices.Hermes.HermesDevice)device).Frontend, 0, "")
        {
            this.Parent.CreateForm(this);
            this._text = new ObjectChangeMonitor<string>(OnModifiedObject, String.Empty);
            this._textID = new ObjectChangeMonitor<Int32>(OnModifiedObject, -1);
        }



        internal override Boolean GetInitialVisibility()
        {
            return false;
        }

        new internal Frontend Parent
        {
            get { return (Frontend)this._parent; }
            set
            {
                if (value != null || value == null)
                {
                    this._parent = (Frontend)value;
                }
                else
                {
                    throw new ArgumentException("The parent's type of a widget must be derived from CompositeWidget.");
                }
            }
        }

        internal override ICommand AddSetCommand(IList<byte> data)
        {
            if (this.Parent == null)
            {
                throw new Exception("The widgets parent have been destroyed so any further action can't be done.");
            }
            ICommand setCommand = ProtocolFactory.CreateCommand(data);
            byte cmdCode = data[0];
            this._setCommands[cmdCode] = setCommand;
            return setCommand;
        }

        public override void Destroy()
        {

            if (this.Parent != null)
            {
                if (this.IDProvider != null)
                {
                    this.IDProvider.MarkID(this.ID);
                }
                this.Parent.DestroyForm(this, HermesCommandBuilder.CreateCMDBlock(HermesService.FRONTEND, this.ID, new byte[] { (byte)HermesFrontendCommand.DESTROY_FORM }));
                this.Parent = null;
            }

        }

        internal void SetButtons(MessageBoxButtons buttons)
        {
            Byte[] command = new Byte[2];
            command[0] = (Byte)HermesFrontendCommand.SET_MESSAGEBUTTONS;
            command[1] = (Byte)buttons;

            this.AddSetCommand(command);
        }

        internal string Text
        {
            get { return this._text.Value; }
            set
            {
                if (value != this._text.Value)
                {
                    if (this._textID.Value != -1)
                    {
                        throw new InvalidOperationException("A text as string can only be assigned if the TextByID is not assigned (== -1)");
                    }
                    this._text.Value = value;
                    SetText(this.Text);
                }
            }
        }


        public Int32 TextByID
        {
            get { return this._textID; }
            set
            {
                if (this._textID.Value != value)
                {
                    if (this.Text != String.Empty)
                    {
                        this.Text = "";
                    }
                    this._textID.Value = value;
                    this.AddSetCommand(TextWidgetBase.CreateSetTextByIdCommand((ushort)value));
                }
            }
        }

        private void SetText(String text)
        {
            this.AddSetCommand(TextWidgetBase.CreateSetTextCommand(text));
        }

        #region Accept events

        internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
        {
            get
            {
                return new HermesFrontendEvent[] { HermesFrontendEvent.MESSAGEBUTTONCLICKED };
            }
        }

        internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
        {
            if (eventType == HermesFrontendEvent.MESSAGEBUTTONCLICKED)
            {
                DataPackageView dp = data.CommandData;

                if (this._closedCallback != null)
                {
                    UInt16 closeReasonVal = dp[2];
                    closeReasonVal <<= 8;
                    closeReasonVal |= dp[1];
                    this._closedCallback((MessageBoxCloseReason)closeReasonVal, this.Tag);
                }
                this.Destroy();
            }
        }



        #endregion

        internal virtual void Show(MessageBoxClosedCallback closedCallback)
        {
            this._closedCallback = closedCallback;
            this.Visible = true;
        }



        internal override System.Drawing.Size InitialSize
        {
            get
            {
                return new System.Drawing.Size(70, 30);
            }
        }
    }
}
