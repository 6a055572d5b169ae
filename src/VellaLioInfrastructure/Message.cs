/*
 * Builds immutable messages that pair an id, a type and a description, through a checked
 * constructor and one factory per type, and classifies them by type into info, warning, error and
 * HTTP groups. HTTP messages take their id and description from RenverelHttpStatusCodes, and
 * GetHttpStatus maps an id back to a status through the same class. Equality, hashing and the
 * operators compare only Id and Type, so two messages differing just in description are equal.
 */
using VellaLio.Infrastructure.Web;
using System;
using System.Net.Http;

namespace VellaLio.Infrastructure;

[Serializable]
public class Message : IEquatable<Message> {
    public readonly string Id;
    public readonly MessageTypeEnum Type;
    public readonly string Description;

    /// <summary>
    /// A null or empty id or description throws ArgumentException, so every instance has both set.
    /// </summary>
    public Message(string id, MessageTypeEnum type, string description) {
        if (string.IsNullOrEmpty(id)) {
            throw new ArgumentException(nameof(Id));
        }
        if (string.IsNullOrEmpty(description)) {
            throw new ArgumentException(nameof(description));
        }
        Id = id;
        Type = type;
        Description = description;
    }

    public Message(MessageDTO messageDTO) : this(messageDTO.id, messageDTO.type, messageDTO.description) {
    }

    public static Message NewInfo(string id, string description) {
        return new Message(id, MessageTypeEnum.Info, description);
    }

    public static Message NewWarning(string id, string description) {
        return new Message(id, MessageTypeEnum.Warning, description);
    }

    public static Message NewUserError(string id, string description) {
        return new Message(id, MessageTypeEnum.UserError, description);
    }

    /// <summary>
    /// Internal errors carry no separate text: the id is reused as the description.
    /// </summary>
    public static Message NewInternalError(string id) {
        return new Message(id, MessageTypeEnum.InternalError, id);
    }

    /// <summary>
    /// Example: an outer message "Load failed" with inner "Timeout" gives the description "Load
    /// failed -&gt; Timeout"; only one inner level is added.
    /// </summary>
    public static Message NewExceptionError(string id, Exception ex) {
        if (ex == null) {
            throw new ArgumentNullException("Exception");
        }
        string text = ex.Message;
        if (ex.InnerException != null && ex.InnerException.Message != null) {
            text = text + " -> " + ex.InnerException.Message;
        }
        return new Message(id, MessageTypeEnum.ExceptionError, text);
    }

    public static Message NewUserErrorStopValidation(string id, string description) {
        return new Message(id, MessageTypeEnum.UserErrorStopValidation, description);
    }

    /// <summary>
    /// Codes below 300 become HttpInfo and the rest HttpError: 200 and 101 give HttpInfo, while
    /// 302, 404 and 500 give HttpError.
    /// </summary>
    public static Message NewHttpMessage(int statusCode) {
        if (statusCode < 300) {
            return new Message(RenverelHttpStatusCodes.GetMessageId(statusCode), MessageTypeEnum.HttpInfo, RenverelHttpStatusCodes.GetDescripcion(statusCode));
        }
        return new Message(RenverelHttpStatusCodes.GetMessageId(statusCode), MessageTypeEnum.HttpError, RenverelHttpStatusCodes.GetDescripcion(statusCode));
    }

    public static Message NewHttpMessage(HttpResponseMessage response) {
        return NewHttpMessage((int)response.StatusCode);
    }

    /// <summary>
    /// Only Info, HttpInfo and Warning are non-errors; every other type, including UserError,
    /// UserErrorStopValidation, InternalError, ExceptionError and HttpError, counts as an error.
    /// </summary>
    public bool IsError() {
        switch (Type) {
            case MessageTypeEnum.Info:
            case MessageTypeEnum.HttpInfo:
            case MessageTypeEnum.Warning:
                return false;
            default:
                return true;
        }
    }

    /// <summary>
    /// Warnings count as OK here, since they are not errors.
    /// </summary>
    public bool IsOK() {
        return !IsError();
    }

    public bool IsInfo() {
        switch (Type) {
            case MessageTypeEnum.Info:
            case MessageTypeEnum.HttpInfo:
                return true;
            default:
                return false;
        }
    }

    public bool IsWarning() {
        if (Type == MessageTypeEnum.Warning) {
            return true;
        }
        return false;
    }

    public bool IsException() {
        if (Type == MessageTypeEnum.ExceptionError) {
            return true;
        }
        return false;
    }

    public bool IsHttpError() {
        if (Type == MessageTypeEnum.HttpError) {
            return true;
        }
        return false;
    }

    /// <summary>
    /// Si es un mensaje http, informativo o de error (como 400 o 500 entre otros)
    /// </summary>
    public bool IsHttp() {
        switch (Type) {
            case MessageTypeEnum.HttpInfo:
            case MessageTypeEnum.HttpError:
                return true;
            default:
                return false;
        }
    }

    public Result ToResult() {
        return new ResultBuilder().Add(this);
    }

    public Result<T> ToResult<T>() {
        return new ResultBuilder<T>().Add(this);
    }

    public MessageDTO ToDTO() {
        return new MessageDTO() {
            id = Id,
            type = Type,
            description = Description
        };
    }

    public int GetHttpStatus() {
        return RenverelHttpStatusCodes.GetStatusFromId(Id);
    }

    /// <summary>
    /// Reference-equal messages short-circuit to true; otherwise Id and Type must match and
    /// Description is ignored, in step with GetHashCode.
    /// </summary>
    bool IEquatable<Message>.Equals(Message x) {
        if ((object)x == null) {
            return false;
        }
        if ((object)this == (object)x) {
            return true;
        }
        if (Id != x.Id) {
            return false;
        }
        if (Type != x.Type) {
            return false;
        }
        return true;
    }

    public override int GetHashCode() {
        return HashCode.Combine(Id, Type);
    }

    /// <summary>
    /// A non-Message argument becomes null through the as cast and so compares unequal.
    /// </summary>
    public override bool Equals(object obj) {
        return ((IEquatable<Message>)this).Equals(obj as Message);
    }

    /// <summary>
    /// Two nulls are equal; a null left side with a non-null right is not, and a non-null left side
    /// defers to the typed Equals, which handles a null right side.
    /// </summary>
    public static bool operator ==(Message m1, Message m2) {
        if ((object)m1 == null) {
            if ((object)m2 == null) {
                return true;
            }
            return false;
        }
        return ((IEquatable<Message>)(object)m1).Equals(m2);
    }

    public static bool operator !=(Message m1, Message m2) {
        return !(m1 == m2);
    }
}
