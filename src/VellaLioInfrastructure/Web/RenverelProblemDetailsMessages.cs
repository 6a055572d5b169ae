/*
 * Supplies the messages reported when problem-details handling fails: three user errors built from
 * fixed ids and descriptions in Crs, and one exception error that wraps the caught exception.
 */
using VellaLio.Infrastructure.Traducs;

namespace VellaLio.Infrastructure.Web {
  public class RenverelProblemDetailsMessages {
    /// <summary>
    /// These are expression-bodied getters, so each read builds a new Message instead of sharing
    /// one instance.
    /// </summary>
    public static Message ProblemDetailsNull => Message.NewUserError(Crs.PROBLEM_DETAILS_NULL_ID, Crs.PROBLEM_DETAILS_NULL_DESC);
    public static Message ProblemDetailsExtensionNoErrors => Message.NewUserError(Crs.PROBLEM_DETAILS_EXTENSION_NO_ERRORS_ID, Crs.PROBLEM_DETAILS_EXTENSION_NO_ERRORS_DESC);
    public static Message ProblemDetailsException(Exception ex) => Message.NewExceptionError(Crs.PROBLEM_DETAILS_EXCEPTION_ID, ex);
    public static Message ProblemDetailsDeserializationError => Message.NewUserError(Crs.PROBLEM_DETAILS_DESERIALIZATION_ID, Crs.PROBLEM_DETAILS_DESERIALIZATION_DESC);
  }
}
