/*
 * Exposes the protected CoreAdd overloads of Result and Result<T> as public, chainable Add
 * methods, so callers can assemble a result step by step. The generic builder also lets the value
 * be set after construction.
 */
using VellaLio.Infrastructure.Web;

namespace VellaLio.Infrastructure
{
    public class ResultBuilder
        : Result
    {
        public ResultBuilder() : base()
        {
        }

        /// <summary>
        /// Rebuilds a result from problem details, and is reachable only inside this assembly.
        /// </summary>
        internal ResultBuilder(
            RenverelProblemDetails renverelProblemDetails,
            int defaultHttpStatus) :
            base(renverelProblemDetails, defaultHttpStatus)
        { }

        public ResultBuilder Add(params Message[] messages)
        {
            CoreAdd(messages);
            return this;
        }

        public ResultBuilder Add(params Result[] results)
        {
            CoreAdd(results);
            return this;
        }

        /// <summary>
        /// Returns a new empty builder on each call, so messages added by one caller never reach
        /// another.
        /// </summary>
        public new static ResultBuilder OK
        {
            get
            {
                return new ResultBuilder();
            }
        }
    }

    public class ResultBuilder<T>
        : Result<T>
    {
        public ResultBuilder(T value) : base(value)
        {
        }

        /// <summary>
        /// Starts with default(T) as its value, which SetValue can fill in later, as Convert does.
        /// </summary>
        public ResultBuilder() : base(default(T))
        {
        }

        internal ResultBuilder(
            RenverelProblemDetails renverelProblemDetails, 
            int defaultHttpStatus) :
            base(renverelProblemDetails, defaultHttpStatus)
        { }

        public void SetValue(T value)
        {
            _Value = value;
        }

        public new ResultBuilder<T> Add(params Message[] messages)
        {
            CoreAdd(messages);
            return this;
        }

        public new ResultBuilder<T> Add(params Result[] results)
        {
            CoreAdd(results);
            return this;
        }

        public new static ResultBuilder<T> Ok(T value)
        {
            return new ResultBuilder<T>(value);
        }
    }
}
