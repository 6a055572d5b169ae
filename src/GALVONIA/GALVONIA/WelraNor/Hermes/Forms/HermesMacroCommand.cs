/*
 * Macro service bytes 0x01 to 0x06 that set resource paths and run macros, forms and printer
 * macros.
 */
namespace GALVONIA.WelraNor.Hermes.Forms
{
    internal enum HermesMacroCommand : byte
    {
        SET_MACRO_RESOURCE_PATH = 0x01,
        RUN_MACRO = 0x02,
        SET_FORM_RESOURCE_PATH = 0x03,
        LOAD_FORM = 0x04,
        SET_PRINTERMACRO_RESOURCE_PATH = 0x05,
        RUN_PRINTERMACRO = 0x06
    }
}
