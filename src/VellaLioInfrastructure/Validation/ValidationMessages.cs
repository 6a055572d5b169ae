/*
 * Builds a new Message on each access: the null and async-in-sync messages come from
 * NewUserErrorStopValidation, and the third wraps an exception.
 */
using VellaLio.Infrastructure.Traducs;

namespace VellaLio.Infrastructure.Validation;

public class ValidationMessages
{
    public static Message MsgIsNull => Message.NewUserErrorStopValidation(nameof(MsgIsNull), Traduc.ElValorNoPuedeSerNulo);

    public static Message MsgAsyncInSyncError => Message.NewUserErrorStopValidation(nameof(MsgAsyncInSyncError), Traduc.ReglaAsincronaEnValidacionSincrona);

    public static Message MsgUnexpectedValidationExcepcion(Exception ex) => Message.NewExceptionError(nameof(MsgUnexpectedValidationExcepcion), ex);
}
