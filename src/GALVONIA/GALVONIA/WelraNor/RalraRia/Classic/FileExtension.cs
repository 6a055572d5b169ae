namespace GALVONIA.WelraNor.RalraRia.Classic
{
	/// <summary>
	/// processable fileextensions on the terminal
	/// </summary>
  enum FileExtension
	{
		// STATIC
    STATIC_LIST = 0x01,
    STATIC_MACRO = 0x02,
    STATIC_FONT = 0x05,
    STATIC_ICON = 0x06,
    STATIC_SCREEN = 0x07,    
    STATUC_USER = 0x7F,  
   
		// DYNAMIC
    DYNAMIC_USER = 0xFF,
    DYNAMIC_LIST = 0x81,
    DYNAMIC_SCREEN = 0x82,
    DYNAMIC_SYSTEM = 0x83,
    DYNAMIC_ICON = 0x86
	}
}
