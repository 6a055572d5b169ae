// The generic state machine the classic handhelds' function layer builds on (OMDeviceAppContextImpl,
// OMStateImpl, StateMachine), written from those callers: no file of the part holds it.
using System;

namespace GALVONIA.State
{
}

namespace GALVONIA.State.GenericStateMachine
{
    /// <summary>One state of a state machine; it lives in a context.</summary>
    interface IState
    {
        IStateContext Context { get; set; }
        /// <summary>Called when the context makes this the current state.</summary>
        void Enter();
        /// <summary>Called when the context leaves this state for another.</summary>
        void Leave();
    }

    /// <summary>The context of a state machine: holds the current state and data of the caller's (Tag).</summary>
    interface IStateContext
    {
        object Tag { get; set; }
        IState CurrentState { get; }
        void ExecuteTransition(IState newState);
    }

    abstract class GenericState : IState
    {
        private IStateContext _context;

        /// <summary>Raised when the state is entered (becomes the context's current state).</summary>
        public event EventHandler Load;

        public IStateContext Context
        {
            get { return _context; }
            set { _context = value; }
        }

        public virtual void Enter()
        {
            EventHandler handler = Load;
            if (handler != null)
                handler(this, EventArgs.Empty);
        }

        public virtual void Leave()
        {
        }
    }

    class GenericStateContext : IStateContext
    {
        protected IState _curState;
        private object _tag;

        public object Tag
        {
            get { return _tag; }
            set { _tag = value; }
        }

        public IState CurrentState
        {
            get { return _curState; }
        }

        /// <summary>Leaves the current state and enters <paramref name="newState"/>.</summary>
        public virtual void ExecuteTransition(IState newState)
        {
            IState oldState = _curState;
            if (oldState != null)
            {
                oldState.Leave();
                OnStateLeft(oldState, newState);
            }
            _curState = newState;
            if (newState != null)
            {
                newState.Context = this;
                newState.Enter();
            }
        }

        protected virtual void OnStateLeft(IState oldState, IState nextState)
        {
        }
    }
}
