namespace VellaLio.Infrastructure;

// Written for the build: the kinds of Message that Message, Result and their callers name.
public enum MessageTypeEnum
{
    Info,
    Warning,
    UserError,
    UserErrorStopValidation,
    InternalError,
    ExceptionError,
    HttpInfo,
    HttpError,
}
