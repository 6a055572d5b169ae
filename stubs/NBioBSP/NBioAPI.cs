// Stand-in for the Nitgen fingerprint SDK (NITGEN.SDK.NBioBSP), which no registry serves; its
// reader can't be had here. Only the members the point of sale's HAL calls, written from that
// caller. The reader is a plain one: PutFinger lays a finger (its raw bytes) on it, CheckFinger
// tells whether one is there, Capture takes it, and two captures match when their data is equal.
using System;
using System.Linq;

namespace NITGEN.SDK.NBioBSP
{
    public class NBioAPI
    {
        public static class Type
        {
            public class WINDOW_OPTION_2
            {
                public byte[] FPForeColor = new byte[3];
                public byte[] FPBackColor = new byte[3];
            }

            public class WINDOW_OPTION
            {
                public uint WindowStyle;
                public int FingerWnd;
                public WINDOW_OPTION_2 Option2;
            }

            public class HFIR
            {
                internal byte[] Data;
            }

            public class FIR_HEADER
            {
                public uint Length;
                public uint DataLength;
                public ushort Version;
                public ushort DataType;
                public ushort Purpose;
                public ushort Quality;
                public uint Reserved;
            }

            public class FIR
            {
                public uint Format;
                public FIR_HEADER Header = new FIR_HEADER();
                public byte[] Data = new byte[0];
            }

            public class FIR_PAYLOAD
            {
                public byte[] Data;
            }
        }

        public static class Error
        {
            public const uint NONE = 0;
        }

        bool open;
        byte[] finger;

        /// <summary>A finger (its raw bytes) is laid on the reader; Nothing lifts it.</summary>
        public void PutFinger(byte[] data) { finger = data; }

        public uint OpenDevice(short deviceId) { open = true; return 0; }
        public uint CloseDevice(short deviceId) { open = false; return 0; }

        public uint CheckFinger(ref bool fingerExists)
        {
            if (!open) throw new InvalidOperationException("Device not open");
            fingerExists = finger != null;
            return 0;
        }

        public uint Capture(out Type.HFIR capturedFIR, int timeout, Type.WINDOW_OPTION windowOption)
        {
            if (!open || finger == null) throw new InvalidOperationException("No finger captured");
            capturedFIR = new Type.HFIR { Data = (byte[])finger.Clone() };
            return 0;
        }

        public uint GetFIRFromHandle(Type.HFIR hFIR, Type.FIR fir)
        {
            fir.Format = 1;
            fir.Data = (byte[])hFIR.Data.Clone();
            fir.Header.DataLength = (uint)fir.Data.Length;
            fir.Header.Length = 20;
            fir.Header.Version = 1;
            return 0;
        }

        public uint VerifyMatch(Type.FIR capturedFIR, Type.FIR storedTemplate, out bool result, Type.FIR_PAYLOAD payload)
        {
            result = capturedFIR.Data != null && storedTemplate.Data != null && capturedFIR.Data.Length > 0
                     && capturedFIR.Data.SequenceEqual(storedTemplate.Data);
            return 0;
        }
    }
}
