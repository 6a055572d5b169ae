/*
 * Layer passed to the two-argument InitKeyboard overload: 1 or 2.
 */
namespace GALVONIA.WelraNor.RalraRia.Classic
{
  enum KeyboardLayer
  {
    Layer_1 = 1,
    Layer_2 = 2
  }
}
