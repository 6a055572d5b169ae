/*
 * Declares a command set whose methods each return an ICommand, while ICommands supplies raw byte
 * sequences and the CommandList. It carries every member of IDonCommands, including touch buttons
 * and rectangles, macros, key links, power control, FontProperty, and the File, List and Drawing
 * groups. It adds settable IsoTxp, Legic and BeltPrinter groups. Its signatures repeat those in
 * the sibling interfaces rather than inheriting them, so a change here leaves the siblings
 * untouched.
 */
using System.Collections.Generic;
using System.Text;
using GALVONIA.WelraNor.RalraRia.Classic.List;
using GALVONIA.WelraNor.RalraRia.Classic.Files;
using GALVONIA.WelraNor.RalraRia.Classic.Drawing;
using GALVONIA.WelraNor.RalraRia.Classic.IsoTXP;
using GALVONIA.WelraNor.RalraRia.Classic.Legic;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.RalraRia.Classic.BeltPrinter;

namespace GALVONIA.WelraNor.RalraRia.Classic
{
  interface IMaxCommands : ICommands
  {
    #region General Commands

    /// <summary>
    /// PrintText, EditString and RepeatSequence each have an overload taking an Encoding, which
    /// controls how the string is turned into bytes.
    /// </summary>
    ICommand PrintText(string text);
    ICommand PrintText(string text, Encoding encoding);
    ICommand ClearScreen();
    ICommand GetString(int xPos, bool xTextOriented, int yPos, bool yTextOriented, int textWidth);
    ICommand GetString();
    ICommand GetString(int textWidth);
    ICommand GetStringMode();
    ICommand TransparentKeyMode();
    ICommand InitKeyboard(byte[] keyCodes);
    ICommand CursorOn(bool enableCursor);
    ICommand EditString(int xPos, bool xTextOriented, int yPos, bool yTextOriented, EditStringMode mode, string text);
    ICommand EditString(int xPos, bool xTextOriented, int yPos, bool yTextOriented, EditStringMode mode, string text, Encoding encoding);
    ICommand FlushKeyboardBuffer();
    ICommand GetKeybordBuffer();
    ICommand InitKeyboard(byte[] keyCodes, KeyboardLayer keyboardLayer);
    ICommand Invers(bool set);
    ICommand Locate(int xPos, int yPos, Orientation mode);
    /// <summary>
    /// The flag selects whether the clear key can unlock.
    /// </summary>
    ICommand Lock(bool unlockWithClearKey);
    ICommand RepeatSequence(string textToRepeat, int count);
    ICommand RepeatSequence(string textToRepeat, int count, Encoding encoding);
    ICommand Scroll(bool scrollUp, int lines, Orientation mode);
    ICommand SelectFont(int fontNumber);
    ICommand SetTextProperties(bool enableAutoScroll, bool enableXWrapAlign, bool enableYWrapAlign);
    #endregion General Commands

    #region Windows and Macros
    ICommand MessageBox(string caption, string text);
    #endregion Windows and Macros

    #region Touch

    ICommand TouchButton(string text, byte keyCode, bool isEnterKey);
    ICommand TouchDisable();
    ICommand TouchEnable();
    ICommand TouchReset();
    /// <summary>
    /// Rectangle bounds are bytes, which limits left, top, width and height to 0 through 255.
    /// </summary>
    ICommand TouchRect(byte keyCode, bool isEnterKey, byte left, byte top, byte width, byte height, bool isMode_Ext);
    #endregion Touch

    #region Windows and Macros
    ICommand MacroNumber(byte number);
    ICommand RunMacro(byte number);
    ICommand AutoExecMacro(byte number);
    ICommand KeyLink(int scanCode, bool supressKeyCode, byte macroNumber);
    ICommand KeyLink(int scanCode, bool supressKeyCode, IOMList list);
    ICommand SetWindow(int x, int y, int width, int height);
    #endregion Windows and Macros

    #region Power Off
    ICommand PowerButton(bool fullPowerOff);
    ICommand SleepTimeout(int msTimeout);
    ICommand PowerOff(PowerOffMode mode);
    /// <summary>
    /// The three-argument EnableCardReader adds clear-key activation and an enable flag to the
    /// timeout.
    /// </summary>
    ICommand EnableCardReader(int timeout);
    ICommand EnableCardReader(int timeout, bool clearKeyActivationEnabled, bool enableCardReader);
    ICommand EnablePowerOff();
    #endregion Power Off

    #region Utils
    ICommand EuroCurrencySymbol();
    ICommand PartScroll(int start, int nLines, int move);
    ICommand ToggleLine(int line);
    /// <summary>
    /// Keep FontProperty arguments in the declared order, because its runs of byte and bool
    /// parameters accept swapped values without a compile error.
    /// </summary>
    ICommand FontProperty(byte forecolor, byte backcolor, byte overwrite_mode, bool prop_mode, byte font_type, byte font_height, byte font_width, bool blinking, bool wrapping, bool use_downloaded_file, bool auto_crlf);
    #endregion Utils

    #region IsoTXP

    /// <summary>
    /// IsoTxp, Legic and BeltPrinter have setters, so each group object can be swapped after the
    /// command set is built. ILeo2Commands declares the same three.
    /// </summary>
    IIsoTxpCommands IsoTxp
    {
      get;
      set;
    }

    #endregion IsoTXP

    #region Legic

    ILegicCommands Legic
    {
      get;
      set;
    }

    #endregion Legic

    #region iBelt

    IBeltPrinterCommands BeltPrinter
    {
      get;
      set;
    }

    #endregion iBelt

    #region Files
    IFileCommands File
    {
      get;
      set;
    }
    #endregion Files

    #region List
    IListCommands List
    {
      get;
      set;
    }
    #endregion List

    #region Drawing
    /// <summary>
    /// Drawing is typed IDrawingCommands20, matching IDonCommands and ILeo2Commands.
    /// </summary>
    IDrawingCommands20 Drawing
    {
      get;
      set;
    }
    #endregion Drawing
  }
}
