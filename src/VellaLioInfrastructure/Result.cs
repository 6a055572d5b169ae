/*
 * Keeps an ordered list of messages that describes the outcome of an operation, and answers
 * queries over it: errors, counts and filtered copies per type, the HTTP status carried, and a
 * text form. Messages enter through the protected CoreAdd overloads, which all funnel into the
 * single-message overload that keeps at most one HTTP message. The problem-details constructor
 * instead replaces the list from deserialized JSON and then adds an HTTP message. Filtering
 * methods build new ResultBuilder instances and leave this one unchanged.
 */
using VellaLio.Infrastructure.Web;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;

namespace VellaLio.Infrastructure
{
    [Serializable]
    public class Result
    {
        protected readonly List<Message> _MessageList;

        protected Result()
        {
            _MessageList = new List<Message>();
        }

        /// <summary>
        /// Rebuilds messages from a problem-details object whose "errors" extension holds JSON with
        /// a "messageList" entry. Every path ends by adding an HTTP message for defaultHttpStatus.
        /// </summary>
        protected Result(RenverelProblemDetails renverelProblemDetails, int defaultHttpStatus)
        {
            _MessageList = new List<Message>();

            if (renverelProblemDetails == null)
            {
                CoreAdd(RenverelProblemDetailsMessages.ProblemDetailsNull);
                CoreAdd(Message.NewHttpMessage(defaultHttpStatus));
                return;
            }
            if (!renverelProblemDetails.Extensions.ContainsKey("errors"))
            {
                CoreAdd(RenverelProblemDetailsMessages.ProblemDetailsExtensionNoErrors);
                CoreAdd(Message.NewHttpMessage(defaultHttpStatus));
                return;
            }
            try
            {
                // The extension value is turned back into text with ToString and parsed again. A
                // missing "messageList" key or a null list throws, and the catch records the
                // exception as a message.
                Dictionary<string, ResultDTO> result = 
                    System.Text.Json.JsonSerializer.Deserialize<Dictionary<string, ResultDTO>>(
                        renverelProblemDetails.Extensions["errors"].ToString());

                if (result == null)
                {
                    CoreAdd(RenverelProblemDetailsMessages.ProblemDetailsDeserializationError);
                }
                else
                {
                    ResultDTO resultDTO = result["messageList"];
                    // Assigns the list directly, bypassing CoreAdd, so it may hold several HTTP
                    // messages until the final CoreAdd below removes them in favour of the default
                    // status.
                    _MessageList = resultDTO.messageList.ConvertAll<Message>(x => (Message)x).ToList();
                }
            }
            catch (Exception e)
            {
                CoreAdd(RenverelProblemDetailsMessages.ProblemDetailsException(e));
            }

            CoreAdd(Message.NewHttpMessage(defaultHttpStatus));
        }

        /// <summary>
        /// OK state - no messages
        /// </summary>
        public static Result OK_static = new Result();

        public IReadOnlyList<Message> Messages
        {
            get
            {
                return _MessageList;
            }
        }

        /// <summary>
        /// Stops at the first message whose IsError is true. An empty list gives false, so a result
        /// with no messages is OK.
        /// </summary>
        public bool HasErrors
        { 
            get 
            {
                foreach (var message in _MessageList)
                {
                    if (message.IsError())
                    {
                        return true;
                    }
                }
                return false;
            }
        }
        public bool IsOK {
            get{
                return !HasErrors;
            }
        
        }

        public bool Contains(Message message)
        {
            foreach (Message msg in _MessageList)
            {
                if (message == msg)
                {
                    return true;
                }
            }
            return false;
        }

        public bool ContainsType(MessageTypeEnum type)
        {
            foreach (var message in _MessageList)
            {
                if (message.Type == type)
                {
                    return true;
                }
            }
            return false;
        }

        /// <summary>
        /// Only exception errors and user errors marked to stop validation count here; other error
        /// types do not.
        /// </summary>
        public bool StopsValidation()
        {
            foreach (Message msg in _MessageList)
            {
                if (
                    msg.Type == MessageTypeEnum.ExceptionError ||
                    msg.Type == MessageTypeEnum.UserErrorStopValidation)
                {
                    return true;
                }
            }
            return false;
        }

        public int Count {
            get
            {
                return _MessageList.Count;
            }
        }

        public int CountErrors 
        { 
            get 
            {
                int result = 0;

                foreach (Message item in _MessageList)
                {
                    if (item.IsError())
                    {
                        result++;
                    }
                }

                return result;
            }
        }

        /// <summary>
        /// Copies go through ResultBuilder.Add, so the HTTP rule applies to the new result too.
        /// </summary>
        public Result GetErrors()
        {
            ResultBuilder result = new ResultBuilder();
            foreach (Message message in _MessageList)
            {
                if (message.IsError())
                {
                    result.Add(message);
                }
            }
            return result;
        }

        public int CountPerType(MessageTypeEnum type)
        {
            int result = 0;

            foreach (Message item in _MessageList)
            {
                if (item.Type == type)
                {
                    result++;
                }
            }

            return result;
        }

        public Result GetPerType(MessageTypeEnum type)
        {
            ResultBuilder result = new ResultBuilder();

            foreach (var item in _MessageList)
            {
                if (item.Type == type)
                {
                    result.Add(item);
                }
            }
            return result;
        }

        /// <summary>
        /// Returns the status of the first HttpError or HttpInfo message in list order. Example:
        /// with neither, GetHttpStatusOrDefault(500) gives 500 and GetHttpStatus gives 0.
        /// </summary>
        public int GetHttpStatusOrDefault(int defaultHttpCode)
        {
            foreach (Message item in _MessageList)
            {
                if (item.Type == MessageTypeEnum.HttpError)
                {
                    return item.GetHttpStatus();
                }
                if (item.Type == MessageTypeEnum.HttpInfo)
                {
                    return item.GetHttpStatus();
                }
            }

            return defaultHttpCode;
        }

        public int GetHttpStatus()
        {
            return GetHttpStatusOrDefault(0);
        }

        /// <summary>
        /// The new result holds default(T2) and a copy of every message, so the error state and
        /// HTTP status carry over.
        /// </summary>
        public Result<T2> ToNoValueResult<T2>()
        {
            return new ResultBuilder<T2>().Add(this);
        }

        /// <summary>
        /// A single message is written bare, while several are each prefixed with " * ". An empty
        /// list yields an empty string.
        /// </summary>
        public override string ToString()
        {
            StringBuilder result = new StringBuilder();
            if (_MessageList.Count == 1)
            {
                result.AppendLine(_MessageList[0].Description);
            }
            else
            {
                foreach (Message msg in _MessageList)
                {
                    result.AppendLine(" * " + msg.Description);
                }
            }


            return result.ToString();
        }


        /// <summary>
        /// A null array is ignored. Each message goes through the single-message overload.
        /// </summary>
        protected void CoreAdd(params Message[] messages)
        {
            if (messages != null)
            {
                foreach (Message msg in messages)
                {
                    CoreAdd(msg);
                }
            }
        }

        protected void CoreAdd(params Result[] results)
        {
            if (results != null)
            {
                foreach (Result result in results)
                {
                    foreach (Message item in result.Messages)
                    {
                        CoreAdd(item);
                    }
                }
            }
        }

        protected void CoreAdd(Message? msg)
        {
            if (msg == null)
            {
                return;
            }

            /*
             * A lista de mensagens tem obrigatoriamente que ter apenas 1 mensagem de HTTP,
             * por essa razão o código aqui remove as anteriores, enquanto os
             * outros tipos de mensagem podem ter varios componentes
             */

            if (msg.IsHttp())
            {
                // Iterates a ToArray snapshot because removing items while enumerating the list
                // itself would throw. Example: [Info, Http200] plus Http404 becomes [Info,
                // Http404].
                foreach (Message item in _MessageList.ToArray())
                {
                    if (item.IsHttp())
                    {
                        _MessageList.Remove(item);
                    }
                }
            }

            _MessageList.Add(msg);
        }
    }
}
