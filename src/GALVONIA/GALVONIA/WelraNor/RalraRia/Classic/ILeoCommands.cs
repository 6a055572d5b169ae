/*
 * Declares a smaller command set whose methods each return an ICommand, built on the raw byte
 * sequences from ICommands. It keeps the shared text, keyboard and cursor block but has no macro,
 * touch, file or power-button commands. Its Drawing group is the IDrawingCommands type rather than
 * IDrawingCommands20.
 */
using System.Text;
using GALVONIA.WelraNor.RalraRia.Classic.Drawing;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.RalraRia.Classic
{
  interface ILeoCommands : ICommands
  {
    #region General Commands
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
    /// <summary>
    /// Locate and Scroll take an Orientation mode alongside their coordinate or line values.
    /// </summary>
    ICommand Locate(int xPos, int yPos, Orientation mode);
    ICommand Lock(bool unlockWithClearKey);
    ICommand RepeatSequence(string textToRepeat, int count);
    ICommand RepeatSequence(string textToRepeat, int count, Encoding encoding);
    ICommand Scroll(bool scrollUp, int lines, Orientation mode);
    ICommand SelectFont(int fontNumber);
    /// <summary>
    /// Besides this three-flag form, a further overload adds integer x and y border values after
    /// the three flags.
    /// </summary>
    ICommand SetTextProperties(bool enableAutoScroll, bool enableXWrapAlign, bool enableYWrapAlign);
    #endregion General Commands

    #region Images
    #endregion Images

    #region Drawing
    IDrawingCommands Drawing
    {
      get;
      set;
    }

    #endregion Drawing

    #region Power Off
    /// <summary>
    /// Only the card-reader commands and EnablePowerOff are present from the power group.
    /// </summary>
    ICommand EnableCardReader(int timeout);
    ICommand EnableCardReader(int timeout, bool clearKeyActivationEnabled, bool enableCardReader);
    ICommand EnablePowerOff();
    #endregion Power Off

    #region Utils
    /// <summary>
    /// There is no FontProperty here, unlike in IDonCommands, ILeo2Commands and IMaxCommands.
    /// </summary>
    ICommand EuroCurrencySymbol();
    ICommand PartScroll(int start, int nLines, int move);
    ICommand ToggleLine(int line);
    #endregion Utils

    #region S7x0
    /// <summary>
    /// Specifies the textfield position.
    /// </summary>
    ICommand SetTextProperties(
      bool enableAutoScroll,
      bool enableXWrapAlign,
      bool enableYWrapAlign,
      int xBoarder,
      int yBoarder);
    #endregion S7x0
  }
}
