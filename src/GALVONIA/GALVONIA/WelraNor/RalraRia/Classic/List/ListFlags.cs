/*
 * Defines two 16-bit flag words for line lists: ListEntryFlags for single entries and ListFlags
 * for the list as a whole. Each boolean property tests or changes one bit of AsValue through the
 * static IsFlagSet and SetFlag helpers of ListEntryFlags, which ListFlags reuses. AsValue keeps
 * only the low 16 bits on both read and write.
 */
using System.Collections.Generic;

namespace GALVONIA.WelraNor.RalraRia.Classic.List
{
    struct ListEntryFlags
    {
        private int _flagValue;
        public int AsValue
        {
            get
            {
                return _flagValue & 0xFFFF;
            }
            set
            {
                // Bits above 0xFFFF are dropped; for example, assigning 0x18000 stores 0x8000.
                _flagValue = value & 0xFFFF;
            }
        }

        /// <summary>
        /// Only the numpad suppression bit is defined for entries; it is the top bit of the 16-bit
        /// word.
        /// </summary>
        enum Flag
        {
            SUPRESS_NUMPAD =    0x8000
        }

        public static bool IsFlagSet(int bitMask, int value)
        {
            // Returns true only when every bit of the mask is set in value; with the single-bit
            // masks used here this is a plain bit test.
            if((value &bitMask) != bitMask)
                return false;
            return true; 
        }

        public static int SetFlag(bool setFlag, int bitMask, int value)
        {
            // Returns a changed copy and modifies nothing in place, so callers assign the result
            // back to AsValue.
            if (setFlag)
                value |= bitMask;
            else
                value &= ~bitMask;
            return value;
        }

        public bool SuppressNumpad
        {
            get
            {
                return IsFlagSet((int)Flag.SUPRESS_NUMPAD, AsValue);
            }
            set
            {
                // Since this is a struct, the setter changes only the instance it is called on; a
                // copy taken from another object's property must be assigned back for the change
                // to stick.
                AsValue = SetFlag(value, (int)Flag.SUPRESS_NUMPAD, AsValue);
            }
        }
    }

    struct ListFlags
    {
        private int _flagValue;
        public int AsValue
        {
            get
            {
                return _flagValue & 0xFFFF;
            }
            set
            {
                _flagValue = value & 0xFFFF;
            }
        }

        enum Flag
        {
            /// <summary>
            /// All these flags lie in the high byte (0x0200 to 0x8000), which is the only flag byte
            /// that SetListTypeCommandImpl sends.
            /// </summary>
            SUPRESS_NUMPAD =                0x8000,
            ALWAYS_SHOW_OK =                0x1000,
            CLOSE_ON_MIN_MAX_REACHED =      0x0200,
            EXTENDED_CLOSE_REASON =         0x0400,
            TILL_MAX_SELECTION_ALLOWED =    0x4000,
            VIBRA_ON_INVALID_SELECTION =    0x2000,
        }

        /// <summary>
        /// Example: AsValue 0x9000 has ALWAYS_SHOW_OK and SUPRESS_NUMPAD set, so AlwaysShowOK and
        /// SuppressNumpad read true and the other properties read false.
        /// </summary>
        public bool AlwaysShowOK
        {
            get
            {
                return ListEntryFlags.IsFlagSet((int)Flag.ALWAYS_SHOW_OK, AsValue);
            }
            set
            {
                AsValue = ListEntryFlags.SetFlag(value, (int)Flag.ALWAYS_SHOW_OK, AsValue);
            }
        }


        public bool CloseOnMixMaxReached
        {
            get
            {
                return ListEntryFlags.IsFlagSet((int)Flag.CLOSE_ON_MIN_MAX_REACHED, AsValue);
            }
            set
            {
                AsValue = ListEntryFlags.SetFlag(value, (int)Flag.CLOSE_ON_MIN_MAX_REACHED, AsValue);
            }
        }

        public bool ExtendedCloseReason
        {
            get
            {
                return ListEntryFlags.IsFlagSet((int)Flag.EXTENDED_CLOSE_REASON, AsValue);
            }
            set
            {
                AsValue = ListEntryFlags.SetFlag(value, (int)Flag.EXTENDED_CLOSE_REASON, AsValue);
            }
        }

        public bool SuppressNumpad
        {
            get
            {
                return ListEntryFlags.IsFlagSet((int)Flag.SUPRESS_NUMPAD, AsValue);
            }
            set
            {
                AsValue = ListEntryFlags.SetFlag(value, (int)Flag.SUPRESS_NUMPAD, AsValue);
            }
        }

        public bool TillMaxSelectionAllowed
        {
            get
            {
                return ListEntryFlags.IsFlagSet((int)Flag.TILL_MAX_SELECTION_ALLOWED, AsValue);
            }
            set
            {
                AsValue = ListEntryFlags.SetFlag(value, (int)Flag.TILL_MAX_SELECTION_ALLOWED, AsValue);
            }
        }

        public bool VibraOnInvalidSelection
        {
            get
            {
                return ListEntryFlags.IsFlagSet((int)Flag.VIBRA_ON_INVALID_SELECTION, AsValue);
            }
            set
            {
                AsValue = ListEntryFlags.SetFlag(value, (int)Flag.VIBRA_ON_INVALID_SELECTION, AsValue);
            }
        }
    }
}
