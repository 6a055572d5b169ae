/*
 * Rate-limits two kinds of incoming packets independently: an Is…Allowed check returns true only
 * when strictly more than the configured time has passed since the matching Set…Processing call.
 * Both timestamps start at DateTime.MinValue, so the first check of each kind passes. Example:
 * with 500 ms and a Set at time t, checks pass again once more than 500 ms have elapsed.
 */
using System;

namespace GALVONIA.Ethernet
{
    /*
     * class: UdpPackageRefuser
     * 
     * Counter measure against udp flooding.
     */
    class UdpPackageRefuser
    { 
        private DateTime _lastHelloHostRecTime;
        private DateTime _lastGoRecTime;
        private TimeSpan _blockedPackagesTime;

        public UdpPackageRefuser(TimeSpan blockedPackagesTime)
        {
            _blockedPackagesTime = blockedPackagesTime; 
        }

        public bool IsHelloHostAllowed()
        {
            TimeSpan timeSinceHelloHost = System.DateTime.Now.Subtract(_lastHelloHostRecTime);

            if (timeSinceHelloHost.TotalMilliseconds > _blockedPackagesTime.TotalMilliseconds)
                return true;

            return false;
        }

        public void SetHelloHostProcessing()
        {
            _lastHelloHostRecTime = System.DateTime.Now;
        }

        public bool IsGoAllowed()
        {
            TimeSpan timeSinceGo = System.DateTime.Now.Subtract(_lastGoRecTime);

            if (timeSinceGo.TotalMilliseconds > _blockedPackagesTime.TotalMilliseconds)
                return true;

            return false;
        }

        public void SetGoProcessing()
        {
            _lastGoRecTime = System.DateTime.Now;
        }

    }
}
