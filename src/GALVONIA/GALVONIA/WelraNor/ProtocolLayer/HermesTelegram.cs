using System;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.ProtocolLayer
{
    /// <summary>
    /// Telegram type 0, which has the Type0_Instruction.HERMES_DATA_INSTR.
    /// Check <see cref="Telegram">base class</see> for more informations.
    /// </summary>
    internal class HermesTelegram : TelegramType0Impl
    {
        public HermesTelegram()
        {
        }

        public HermesTelegram(int serialNumber)
            : base(serialNumber, Type0_Instruction.HERMES_DATA_INSTR)
        {
        }

        /// <summary>True if this telegram is correct.</summary>
        public override bool IsValid
        {
            get
            {
                return this.Data.RawData.Length <= 237;
            }
        }

        /// <summary>Returns a list of telegrams, where the data shall not exceed the datasize for this telegram type.</summary>
        /// <returns>A list of telegrams where the data shall not exceed the datasize for this telegram type.</returns>
        public override System.Collections.Generic.IList<ITelegram> Split()
        {
            //238 maximum data length
            return Split(237);
        }

        protected override ITelegramType0 CreateTelegramForSplit(int serialNumber, Type0_Instruction instruction)
        {
            return ProtocolFactory.CreateHermesTelegram(serialNumber);
        }

        public override byte[] TelegramData
        {
            get 
            {
                byte[] returnData = new byte[Data.RawData.Length + 1];
                returnData[0] = (byte)(Data.Sensitive ? 0x01 : 0x00);
                Array.Copy(Data.RawData, 0, returnData, 1, Data.RawData.Length);
                return returnData;
            }
        }
    }
}
