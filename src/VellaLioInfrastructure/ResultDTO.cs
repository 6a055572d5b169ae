/*
 * Gives a serializable form of a result: the explicit cast maps each message to a MessageDTO, and
 * Result's problem-details constructor reads the list back.
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace VellaLio.Infrastructure
{
    [Serializable]
    public class ResultDTO
    {
        public static explicit operator ResultDTO(Result result)
        {
            return new ResultDTO()
            {
                messageList = result.Messages.Select(x => (MessageDTO)x).ToList()
            };
        }

        public List<MessageDTO> messageList { get; set; } = null!;
    }
}
