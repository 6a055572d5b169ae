using System;

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
    /// <summary>
    /// This is the analogue of <see cref="GALVONIA.WelraNor.Utils.ICommandList"/>.
    /// Where a <see cref="GALVONIA.WelraNor.Utils.ICommand"/> can only be added to an 
    /// <see cref="GALVONIA.WelraNor.Utils.ICommandList"/>, <em>ICMD_TYPE_IF</em> can contain multiple 
    /// objects of <see cref="GALVONIA.WelraNor.Utils.ICommand"/> - type.
    /// ICMD_TYPE_IF can be <see cref="GALVONIA.WelraNor.Hermes.FrontendService.IFormMacro"/> 
    /// for example, which can group multiple <see cref="GALVONIA.WelraNor.Hermes.IWidget">widgets</see>.
    /// </summary>
    [Obsolete("Use GALVONIA.WelraNor.Hermes.IMacro<...> instead",false)]
    public interface IMacro<CMD_TYPE_IF>
    {
        /// <summary>
        /// This specialized version of <see cref="GALVONIA.WelraNor.Utils.ICommandList"/> takes widgets.
        /// </summary>
        CMD_TYPE_IF Commands { get; }
        void Write(int macroId);
    }
}
