''' <summary>
''' How moving or editing one appointment of a planning ended (PlanningBooker.CheckLockMessage):
''' saved, a refusal the client acts on (reload the day, the target slot is taken, a save failed),
''' or an error text (lock, database or exception message).
''' </summary>
Public Enum ModifyPlanningElementStep As Integer
    [Error] = -1
    Ok = 0
    ReloadDocument = 1
    ElementChanged = 2
    UpdateFailed = 3
    ArticlesUpdateFailed = 4
End Enum

Public Class ModifyPlanningElementCommand
    Implements IResultSet(Of ModifyPlanningElementStep, String)

    Private ReadOnly _status As ModifyPlanningElementStep
    Private ReadOnly _message As String

    ''' <summary>
    ''' An error with its text.
    ''' </summary>
    Public Sub New(ByVal mensaje As String)
        _status = ModifyPlanningElementStep.Error
        _message = If(mensaje, "")
    End Sub

    Public Sub New(ByVal paso As ModifyPlanningElementStep)
        _status = paso
        _message = paso.ToString()
    End Sub

    ''' <summary>
    ''' True: the appointment and its articles were saved.
    ''' </summary>
    Public Sub New(ByVal guardado As Boolean)
        _status = If(guardado, ModifyPlanningElementStep.Ok, ModifyPlanningElementStep.UpdateFailed)
        _message = ""
    End Sub

    Public Function GetStatus() As ModifyPlanningElementStep Implements IResultSet(Of ModifyPlanningElementStep, String).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of ModifyPlanningElementStep, String).GetMessage
        Return _message
    End Function

    ''' <summary>
    ''' The text to show: the error's, else the step's name ("" when saved).
    ''' </summary>
    Public Function GetData() As String Implements IResultSet(Of ModifyPlanningElementStep, String).GetData
        Return _message
    End Function

    ''' <summary>
    ''' Fills the modif.appointment answer: Saved for Ok, else the error text.
    ''' </summary>
    Public Sub FillOutput(ByVal salida As LantaZa.WebLink_ComandosEncriptados_InOut.wsOutputModifyPlanningElement)
        salida.Saved = (_status = ModifyPlanningElementStep.Ok)
        If Not salida.Saved Then salida.ErrorMessage = _message
    End Sub
End Class
