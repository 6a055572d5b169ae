namespace VellaLio.Infrastructure.Eu
{
    // Written for the build: the fixed strings that the infrastructure's files name.
    public static class Cadenas
    {
        public const string HTTP_ = "HTTP_";
    }
}

namespace VellaLio.Infrastructure.Traducs
{
    // Written for the build: ids and texts of the messages about problem details.
    public static class Crs
    {
        public const string PROBLEM_DETAILS_NULL_ID = "PROBLEM_DETAILS_NULL";
        public const string PROBLEM_DETAILS_NULL_DESC = "La respuesta no contiene detalles del problema";
        public const string PROBLEM_DETAILS_EXTENSION_NO_ERRORS_ID = "PROBLEM_DETAILS_EXTENSION_NO_ERRORS";
        public const string PROBLEM_DETAILS_EXTENSION_NO_ERRORS_DESC = "Los detalles del problema no incluyen la lista de errores";
        public const string PROBLEM_DETAILS_EXCEPTION_ID = "PROBLEM_DETAILS_EXCEPTION";
        public const string PROBLEM_DETAILS_DESERIALIZATION_ID = "PROBLEM_DETAILS_DESERIALIZATION";
        public const string PROBLEM_DETAILS_DESERIALIZATION_DESC = "No se han podido leer los detalles del problema";
    }
}
