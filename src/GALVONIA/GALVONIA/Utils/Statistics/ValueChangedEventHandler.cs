// Written from its one user (StatSubject, which raises it with EventArgs.Empty): no file of the part holds it.
using System;

namespace GALVONIA.Utils.Statistics
{
    delegate void ValueChangedEventHandler(object sender, EventArgs e);
}
