/*
 * Four touch commands returning ICommand; IDonCommands and IMaxCommands repeat them and add
 * TouchRect.
 */
using GALVONIA.WelraNor.RalraRia.Classic;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.RalraRia.Classic
{
  interface ITouchCommands
  {
    ICommand TouchButton(string text, byte keyCode, bool isEnterKey);
    ICommand TouchDisable();
    ICommand TouchEnable();
    ICommand TouchReset();
  }
}
