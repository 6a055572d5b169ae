/*
 * Modes for EditString; Edit and Override occupy bits 6 and 7.
 */
namespace GALVONIA.WelraNor.RalraRia.Classic
{
  enum EditStringMode
  {
    Clear    = 0x00,
    Edit     = 0x40,
    Override = 0x80,
  }
}
