namespace RenroRo.My;

// The classes that Visual Basic's My template gives a library project, which My.MyProject hands out.
[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
internal class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.ApplicationBase
{
}

[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
internal class MyComputer : global::Microsoft.VisualBasic.Devices.Computer
{
}
