// Interfaces of the Hermes services that no file of the part holds, written from their implementers
// (Frontend, AndroidService, BeltPrinterMacro) and their callers (HermesDevice, SolDevice, ServiceFactory,
// Form, PopupForm, BeltPrinter).
using System;
using System.Collections.Generic;
using System.IO;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Forms;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;

namespace GALVONIA.WelraNor.Hermes
{
    /// <summary>The Hermes device's front end: its forms and the commands that build them.</summary>
    internal interface IFrontend : IWidgetContainer, IHermesService
    {
        IHermes Commands { get; }
        IDictionary<string, Form> Forms { get; }
        void SubmitFormCommandsAsLast(int id);
        void SetStringTableResourcePath(string path);
        ICommandList GetCommands();
        ICommandList GetCommands(bool clear);
        void SaveForm(FileStream writer, Form f);
        Form LoadFormResource(FileStream reader, ref String parseErrors);
        Form LoadFormResource(byte[] resources, ref String parseErrors);
        void Destroy();
    }
}

namespace GALVONIA.WelraNor.Hermes.Android
{
    /// <summary>The Android service of a Sol handheld as its users see it: its commands and what it reports back.</summary>
    public interface IAndroid : IAndroidServiceCommands
    {
        event EventHandler<ReceivedCommandBlockEventArgs> ReceivedCommandBlock;
    }

    /// <summary>The Android service as the device drives it: it decodes the command blocks addressed to it.</summary>
    internal interface IAndroidInternal : IAndroid, IDisposable
    {
        HermesService ServiceType { get; }
        bool DecodeReceivedComandBlock(RawCommandBlock commandBlock);
    }
}

namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
#pragma warning disable 618
    /// <summary>A belt printer macro (the older macro interface).</summary>
    public interface IBeltPrinterMacro : IMacro<IBeltPrinterCommands>
    {
    }
#pragma warning restore 618

    /// <summary>A belt printer macro (the Hermes macro interface).</summary>
    public interface IBeltPrinterMacro2 : GALVONIA.WelraNor.Hermes.IMacro<IBeltPrinterCommands>
    {
    }
}

namespace GALVONIA.WelraNor.FunctionLayer.OMFunctionLayer
{
    /// <summary>The data server the function layer holds and disposes of.</summary>
    internal interface IDataServer : IDisposable
    {
    }
}
