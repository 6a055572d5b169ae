/*
 * Contract to serialize any object to a string and back.
 */
namespace VellaLio.Taxes.Shared
{
	public interface ICmdSerialization
	{
		string SerializeObject(object obj);
		T DeserializeObject<T>(string value);
		
	}
	
}
