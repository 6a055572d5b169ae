/*
 * Code and message from a server operation. Being Serializable, it crosses domains by value.
 */
using System;

namespace PriraRex.BDPInterface
{
    [Serializable]
    public class NetworkResult
    {
        public int Code { get; set; }

        public string Message { get; set; }
    }
}
