/*
 * MessageBox here returns void, unlike the ICommand-returning versions elsewhere.
 */
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.RalraRia.Classic
{
  interface IWindowCommands
  {
    void MessageBox(string caption, string text);
  }
}
