/*
 * Holds the start time given at creation and the id that the device assigns. The session counts as
 * valid only from the moment an id is set until InvalidateSession is called, and MSRRubicon
 * creates a new session whenever it is invalid.
 */
namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    internal class RubiconMSRSession
    {
        private int sessionStartTime;
        private int sessionId;
        private bool isValid;

        public RubiconMSRSession(int sessionStartTime)
        {
            this.sessionStartTime = sessionStartTime;
        }

        public int SessionId
        {
            get { return this.sessionId; }
            // Any assignment, including 0, marks the session valid.
            set
            {
                isValid = true;
                this.sessionId = value;
            }
        }

        public int SessionStartTime
        {
            get { return sessionStartTime; }
        }

        public bool IsValid
        {
            get { return this.isValid; }
        }

        public void InvalidateSession()
        {
            this.isValid = false;
        }
    }
}
