/*
 * Echo request and reply codes, both 0x01 in separate enums.
 */
namespace GALVONIA.WelraNor.Hermes.Diagnostics
{
    internal enum DiagnosticsCommand : byte
    {
        ECHO_REQUEST = 0x01
    }

    internal enum DiagnosticsEvent : byte
    {
        ECHO_REPLY = 0x01
    }
}
