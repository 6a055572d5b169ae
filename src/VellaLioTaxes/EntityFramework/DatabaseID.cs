/*
 * An entity that holds one database identifier string and an integer key.
 */
namespace VellaLio.Taxes.EntityFramework
{
    public class DatabaseID
    {
        int _ID; public int ID { get => _ID; set => _ID = value; }
        public required string Database_ID { get => field; set => field = value; }
    }
}
