''' <summary>
''' Defines the request and response data shapes for worker check records: check types, checkpoints,
''' workers, individual checks, and the current split of workers into active and inactive. Each
''' typed response class inherits the ok, error, url and version fields from ResponseBase and adds
''' one response property. Four of those hold a list of records, while GetCheckCurrentOkResponse
''' holds a single CurrentActiveInactiveWorkers object. The classes only carry data: no member here
''' calls anything or validates values. GenericBase and KeyedPair have only private fields, so their
''' state cannot be read from outside through the members declared here.
''' </summary>
Public Class ApiModels

    ''' <summary>
    ''' Adds a public Value of any type to the private success and message fields inherited from
    ''' GenericBase, and Value is the only member of it reachable from outside.
    ''' </summary>
    Public Class DataWrapper(Of T)
        Inherits GenericBase

        Public Property Value As T

    End Class

    <Serializable>
    Public Class ResponseBase

        Public Property ok As Boolean
        ''' <summary>
        ''' The brackets are required because Error is a reserved word in Visual Basic, and the
        ''' property is still named error.
        ''' </summary>
        Public Property [error] As String
        Public Property url As String
        Public Property version As String

    End Class


#Region "GetAllChecktypes"

    <Serializable>
    Public Class GetAllChecktypesOkResponse : Inherits ResponseBase
        Public Property response As List(Of Checktype)
    End Class

#End Region

#Region "GetAllCheckpoints"

    <Serializable>
    Public Class GetAllCheckpointsOkResponse : Inherits ResponseBase
        Public Property response As List(Of Checkpoint)
    End Class

#End Region

#Region "GetAllWorkers"

    <Serializable>
    Public Class GetAllWorkersOkResponse : Inherits ResponseBase
        Public Property response As List(Of Worker)
    End Class

#End Region

#Region "GetCheckCurrent"

    <Serializable>
    Public Class GetCheckCurrentOkResponse : Inherits ResponseBase
        ''' <summary>
        ''' Both lists in this object are Nothing until assigned, because no constructor initialises
        ''' them.
        ''' </summary>
        Public Property response As CurrentActiveInactiveWorkers
    End Class

#End Region

#Region "GetAllChecks"

    <Serializable>
    Public Class GetAllChecksOkResponse : Inherits ResponseBase
        Public Property response As List(Of Check)
    End Class

#End Region



#Region "DTOs"

    <Serializable>
    Public Class CreateWorkerRequest
        Public Property actTime As Boolean
        Public Property name As String
        Public Property vatId As String
        Public Property address As String
        Public Property city As String
        Public Property cp As String
        Public Property telephone As String
        Public Property email As String
    End Class

    <Serializable>
    Public Class CheckByWorkerRequest
        Public Property worker As Integer
        Public Property type As Integer
        Public Property checkpoint As Integer
        ''' <summary>
        ''' The date and time travels as a plain string, so this class does not check or parse its
        ''' format.
        ''' </summary>
        Public Property deviceDateTime As String
    End Class

    <Serializable>
    Public Class Checktype
        Public Property idCheckType As Integer
        Public Property name As String
        Public Property active As Boolean
        Public Property isWorkTime As Boolean
    End Class

    <Serializable>
    Public Class Checkpoint
        Public Property idCheckPoint As Integer
        Public Property name As String
        Public Property active As Boolean
    End Class

    <Serializable>
    Public Class Worker
        Public Property idWorker As Integer
        Public Property active As Boolean
        Public Property name As String
        Public Property securityPin As String
        Public Property vatId As String
    End Class

    <Serializable>
    Public Class CurrentActiveInactiveWorkers
        Public Property activeWorkers As List(Of CurrentWorker)
        Public Property inactiveWorkers As List(Of CurrentWorker)
    End Class

    <Serializable>
    Public Class CurrentWorker
        Public Property worker As Integer
        Public Property name As String
        Public Property lastCheck As String
    End Class

    <Serializable>
    Public Class Check
        ''' <summary>
        ''' This id is a Long, unlike the other identifiers, so it can exceed the Integer limit of
        ''' 2147483647.
        ''' </summary>
        Public Property id As Long
        Public Property dateTime As String
        Public Property type As Integer
        Public Property worker As Integer
    End Class

#End Region

    Public Class GenericBase
        Private _success As Boolean
        Private _message As String
    End Class

    ''' <summary>
    ''' Has private key, value, description, index and set-flag fields only, and no member in this
    ''' declaration reads or writes them.
    ''' </summary>
    Public Class KeyedPair(Of TKey, TValue)
        Private _isSet As Boolean
        Private _index As Integer
        Private _key As TKey
        Private _value As TValue
        Private _description As String
    End Class

End Class
