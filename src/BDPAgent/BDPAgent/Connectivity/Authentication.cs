/*
 * Request bodies that the export agent serializes to JSON for the authenticate and transaction
 * POST calls.
 */
namespace BDPAgent.Connectivity
{
    class BatchRequestBody
    {
        public System.DateTime Dob { get; set; }
        public string Protocol { get; set; }

        public string StoreId { get; set; }

        public int TransId { get; set; }

        /// <summary>
        /// Holds the JSON array as text, so it goes out as one escaped string inside the body, not
        /// as a nested array.
        /// </summary>
        public string Transactions { get; set; }

        public int Version { get; set; }
    }

    class AuthenticationBody
    {
        public string Protocol { get; set; }

        public string StoreId { get; set; }

        public int Version { get; set; }
    }
}
