/*
 * Abstract base for Legic command objects that stores the search properties and timeout they
 * share, and raises a protected dirty flag whenever either one is assigned.
 */
using System;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.RalraRia.Classic.Legic
{
    abstract class LegicCommandImpl : CommandImpl, ILegicCommand
    {
        #region Fields


        private SearchSegmentProperties _searchSegmentProperties;
        private int _timeout;

        /// <summary>
        /// Starts true, so a new command counts as changed before any property is set; this class
        /// only ever sets it to true.
        /// </summary>
        protected bool _isDirty = true;
        #endregion
        #region Construction

        protected LegicCommandImpl()
            : base()
        {
        }
        #endregion
        #region Presentation Member
        public override bool Sensitive
        {
            get
            {
                // Always reports not sensitive; assignments to this property are ignored.
                return false;
            }
            set
            {
            }
        }
        #endregion
        #region ILegicCommand Member

        public SearchSegmentProperties SearchProperties
        {
            get
            {
                return _searchSegmentProperties;
            }
            set
            {
                _isDirty = true;
                _searchSegmentProperties = value;
            }
        }

        public int Timeout
        {
            get
            {
                return _timeout;
            }
            set
            {
                // The flag is raised before the range check, so a rejected value outside 0–60
                // still marks the command dirty while the old timeout is kept.
                _isDirty = true;
                if (value >= 0 && value <= 0x3C)
                    _timeout = value;
                else
                    throw new ArgumentOutOfRangeException("LegicDeReValuateCashImpl.Timeout: Parameter is out of range. Valid values are 0-60.");
            }
        }

        #endregion


    }
}
