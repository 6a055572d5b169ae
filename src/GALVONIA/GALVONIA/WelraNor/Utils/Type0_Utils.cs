/*
 * Marks a Type0 telegram's data as sensitive based on its instruction and its first data byte. It
 * only ever sets the flag and never clears it.
 */
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Utils
{
    class Type0_Utils
    {
        internal static void CheckAndSetSensitivity(ITelegramType0 tele)
        {
            if(tele.Instruction == Type0_Instruction.TAG_DATA_INSTR)
            {
                // Any other first byte leaves the flag as it was.
                if (tele.TelegramData[0] == 0xFD)
                {
                    tele.Data.Sensitive = true;
                }
            }
            else if (tele.Instruction == Type0_Instruction.HERMES_DATA_INSTR)
            {
                if ((tele.TelegramData[0] & 0x01) == 1)
                {
                    tele.Data.Sensitive = true;
                }
            }
        }
    }
}
