// Written from its callers (CommServer, BaseRemotingServer): no file of the part holds it.
using System.Collections.Generic;
using GALVONIA.WelraNor.Special.Interop.CommonObject;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;

namespace GALVONIA.WelraNor.Special.Interop.Observer
{
    /// <summary>What the comm server tells the remoting servers: the connections opened or closed, the network state, logging.</summary>
    internal interface ICommInfoObserver
    {
        void SetUp(IHermesComm hermesComm, IOMComm classicComm);
        void TearDown();
        void OMNetworkConnected();
        void OMNetworkConnectionLost();
        void OMLoggingChanged(LogType logType);
    }

    /// <summary>
    /// Keeps the observers (the remoting servers) and tells each what happened. An observer attached after the
    /// connections were opened is set up with them at once.
    /// </summary>
    internal class CommInfoSubject
    {
        private readonly List<ICommInfoObserver> _observers = new List<ICommInfoObserver>();
        private IHermesComm _hermesComm;
        private IOMComm _classicComm;
        private bool _isSetUp;

        public void Attach(ICommInfoObserver observer)
        {
            bool setUp;
            lock (_observers)
            {
                if (_observers.Contains(observer))
                    return;
                _observers.Add(observer);
                setUp = _isSetUp;
            }
            if (setUp)
                observer.SetUp(_hermesComm, _classicComm);
        }

        public void Detach(ICommInfoObserver observer)
        {
            lock (_observers)
            {
                _observers.Remove(observer);
            }
        }

        public void SetUp(IHermesComm hermesComm, IOMComm classicComm)
        {
            _hermesComm = hermesComm;
            _classicComm = classicComm;
            _isSetUp = true;
            foreach (ICommInfoObserver observer in Observers())
                observer.SetUp(hermesComm, classicComm);
        }

        public void TearDown()
        {
            _isSetUp = false;
            _hermesComm = null;
            _classicComm = null;
            foreach (ICommInfoObserver observer in Observers())
                observer.TearDown();
        }

        public void OMNetworkConnected()
        {
            foreach (ICommInfoObserver observer in Observers())
                observer.OMNetworkConnected();
        }

        public void OMNetworkConnectionLost()
        {
            foreach (ICommInfoObserver observer in Observers())
                observer.OMNetworkConnectionLost();
        }

        public void OMLoggingChanged(LogType logType)
        {
            foreach (ICommInfoObserver observer in Observers())
                observer.OMLoggingChanged(logType);
        }

        private ICommInfoObserver[] Observers()
        {
            lock (_observers)
            {
                return _observers.ToArray();
            }
        }
    }
}
