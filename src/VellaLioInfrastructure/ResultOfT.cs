/*
 * Pairs a value of type T with the message list of Result, and only the builder can change the
 * value after construction.
 */
using VellaLio.Infrastructure.Web;
using System;

namespace VellaLio.Infrastructure
{
    [Serializable]
    public class Result<T>
        : Result
    {
        protected T _Value;

        public T Value
        {
            get
            {
                return _Value;
            }
        }

        protected Result(T value)
        {
            _Value = value;
        }

        protected Result(RenverelProblemDetails problemDetails,
            int defaultHttpStatus)
            : base(problemDetails, defaultHttpStatus)
        {
            _Value = default(T);
        }

        /// <summary>
        /// func runs only when no message is an error, otherwise the new result keeps default(T2).
        /// Messages are copied either way, so errors survive the conversion.
        /// </summary>
        public Result<T2> Convert<T2>(Func<T, T2> func)
        {
            var resultBuilder = new ResultBuilder<T2>();

            if(IsOK)
            {
                resultBuilder.SetValue(func(Value));
            }
            
            resultBuilder.Add(this);

            return resultBuilder;
        }
    }
}
