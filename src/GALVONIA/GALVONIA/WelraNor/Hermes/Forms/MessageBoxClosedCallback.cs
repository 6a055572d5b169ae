/*
 * Delegate reporting why a message box closed, together with the caller's state object.
 */
using System;
using System.Xml.Serialization;
using GALVONIA.WelraNor.FileDischarge;
using GALVONIA.WelraNor.Logging;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    internal delegate void MessageBoxClosedCallback(MessageBoxCloseReason reason, Object state);
}
