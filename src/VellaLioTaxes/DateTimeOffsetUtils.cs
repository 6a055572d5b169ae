namespace VellaLio.Taxes;

public static class DateTimeOffsetUtils
{
	/// <summary>
	/// Función que convierte una <see cref="DateTime"/> en <see cref="DateTimeOffset"/> a partir de la diferencia horaria
	/// </summary> 
	public static DateTimeOffset FromDateTimeHourOffset(DateTime dateTime, int hourOffset)
	{
		DateTimeOffset result = new DateTimeOffset(DateTime.SpecifyKind(dateTime, DateTimeKind.Unspecified), new TimeSpan(hourOffset, 0, 0));

		return result;
	}

	/// <summary>
	/// Función que devuelve la <see cref="DateTime"/> de la <see cref="DateTimeOffset"/> 
	/// </summary> 
	public static DateTime GetDateTime(DateTimeOffset dateTimeOffset)
	{
		return dateTimeOffset.DateTime;
	}

	/// <summary>
	/// Función que devuelve la diferencia horaria de la <see cref="DateTimeOffset"/> 
	/// </summary> 
	public static int GetHourOffset(DateTimeOffset dateTimeOffset)
	{
		return dateTimeOffset.Offset.Hours;
	}
}
