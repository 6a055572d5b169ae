/*
 * Builds a result that carries a required id and a user-facing description on top of the messages
 * it inherits from Result. IdResultBuilder fills one through chainable Add calls. IdResultDTO
 * converts to and from it for transport.
 */
using VellaLio.Infrastructure.Traducs;
using VellaLio.Infrastructure.Eu;
using VellaLio.Infrastructure.Util;
using System.Linq.Expressions;

namespace VellaLio.Infrastructure.Validation {

  [Serializable]
  public class IdResult : Result {
    public readonly string Id;
    public readonly string UserDescription;

    /// <summary>
    /// Both values are required. A null or empty value throws ArgumentNullException, so every
    /// instance holds a non-empty Id and UserDescription.
    /// </summary>
    protected IdResult(string id, string userDescription) {
      if (string.IsNullOrEmpty(id)) throw new ArgumentNullException(Cadenas.ID_RESULT_EXCEPTION_2);
      if (string.IsNullOrEmpty(userDescription)) throw new ArgumentNullException(Cadenas.ID_RESULT_EXCEPTION_3);
      this.Id = id;
      this.UserDescription = userDescription;
    }
  }

  public class IdResultBuilder : IdResult {

    public IdResultBuilder(string id, string userDescription) : base(id, userDescription) { }

    /// <summary>
    /// Returns this so calls can be chained, e.g. new IdResultBuilder(id, desc).Add(m1,
    /// m2).Add(otherResult).
    /// </summary>
    public IdResultBuilder Add(params Message[] messages) {
      CoreAdd(messages);
      return this;
    }

    public IdResultBuilder Add(params Result[] results) {
      base.CoreAdd(results);
      return this;
    }
  }

  [Serializable]
  public class IdResultDTO : ResultDTO {
    public string? id { get; set; }
    public string? userDescription { get; set; }

    /// <summary>
    /// Copies the id and the description, then converts each entry of Messages through the explicit
    /// MessageDTO conversion.
    /// </summary>
    public static explicit operator IdResultDTO(IdResult idResult) {
      return new IdResultDTO {
        id = idResult.Id,
        userDescription = idResult.UserDescription,
        messageList = [.. idResult.Messages.Select(x => (MessageDTO)x)]
      };
    }

    /// <summary>
    /// Rebuilds a builder and re-adds each message. The null-forgiving operators only silence the
    /// compiler: a DTO with a null or empty id or userDescription still makes the constructor
    /// throw.
    /// </summary>
    public static explicit operator IdResultBuilder(IdResultDTO idResult) {
      var _idResult = new IdResultBuilder(idResult.id!, idResult.userDescription!);
      foreach (var message in idResult.messageList) {
        _idResult.Add((Message)message);
      }

      return _idResult;
    }
  }
}
