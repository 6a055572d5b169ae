namespace RenroRo.My;

// The classes that Visual Basic's My template gives a library project, which My.MyProject hands out.
[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
internal class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase
{
}

[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
internal class MyComputer : global::Microsoft.VisualBasic.Devices.Computer
{
}

[global::Microsoft.VisualBasic.HideModuleName()]
internal static class MySettingsProperty
{
    [global::System.ComponentModel.Design.HelpKeyword("My.Settings")]
    internal static global::RenroRo.My.MySettings Settings => global::RenroRo.My.MySettings.Default;
}
