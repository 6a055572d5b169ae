/*
 * Mutable, serializable carrier of a message's id, type and description; the explicit casts copy
 * the fields both ways, and the cast to Message runs Message's constructor checks, throwing on an
 * empty id or description.
 */
using System;

namespace VellaLio.Infrastructure;

[Serializable]
public class MessageDTO {
    public string id {
        get;
        set;
    }

    public MessageTypeEnum type {
        get;
        set;
    }

    public string description {
        get;
        set;
    }

    public static explicit operator MessageDTO(Message x) {
        return new MessageDTO() {
            id = x.Id,
            type = x.Type,
            description = x.Description
        };
    }

    public static explicit operator Message(MessageDTO x) {
        return new Message(x.id, x.type, x.description);
    }
}
