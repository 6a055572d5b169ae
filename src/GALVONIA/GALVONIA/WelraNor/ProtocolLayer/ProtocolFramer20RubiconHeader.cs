/*
 * Plain holder for the decoded fields of one frame header: payload length, opcode, sequence,
 * opcode parameter and serial, with the header and serial payload sizes held as static values.
 */
namespace GALVONIA.WelraNor.ProtocolLayer
{
    class ProtocolFramer20RubiconHeader
    {
        public static int HEADER_LENGTH = 4;
        public static int SERIAL_PAYLOAD_LENGTH = 2;

        public int PayloadLength
        {
            get;
            set;
        }

        public ProtocolFramer20RubiconHeaderOpcode Opcode
        {
            get;
            set;
        }

        public int Sequence
        { get; set; }

        public int OpcodeParam
        {
            get;
            set;
        }

        public int Serial
        { get; set; }
    }
}
