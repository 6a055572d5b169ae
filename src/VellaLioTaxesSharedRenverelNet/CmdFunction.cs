/*
 * Adapts string commands to typed handlers: the generic subclass deserializes the text into
 * Request, calls the typed Execute and serializes the Response through CmdSerialization.
 */
using System;
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.SharedRenverelNet
{
    public abstract class CmdFunction
    {
        public abstract string Name { get; }
        public abstract string Execute(string cmd);
    }

    public abstract class CmdFunction<Response, Request> : CmdFunction
       where Response : class
    {
        protected abstract ICmdSerialization CmdSerialization { get; }

        public abstract Response Execute(Request cmd);
        public override string Execute(string cmd)
        {
            try
            {
                var requestCmd = CmdSerialization.DeserializeObject<Request>(cmd);
                var responseOut = Execute(requestCmd);
                var responseStr = CmdSerialization.SerializeObject(responseOut);

                return responseStr;
            }
            catch (Exception)
            { }

            // Any exception in those three steps ends here, so callers get an empty string rather
            // than an error.
            return "";
        }
    }
}
