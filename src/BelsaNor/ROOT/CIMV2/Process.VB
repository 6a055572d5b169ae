Imports System.ComponentModel
Imports System.Management
Imports System.Globalization

Namespace ROOT.CIMV2

    ' Early-bound wrapper of the WMI class Win32_Process, with the members this project reads.
    Public Class Process
        Inherits System.ComponentModel.Component

        ' Private property to hold the name of WMI class which created this class.
        Private Shared CreatedClassName As String = "Win32_Process"

        ' The current WMI object used
        Private curObj As System.Management.ManagementBaseObject

        ' Construct an object using the object specified.
        Public Sub New(ByVal theObject As System.Management.ManagementBaseObject)
            If String.Compare(CStr(theObject("__CLASS")), CreatedClassName, True, CultureInfo.InvariantCulture) <> 0 Then
                Throw New System.ArgumentException("El nombre de clase no coincide.")
            End If
            curObj = theObject
        End Sub

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property ExecutablePath() As String
            Get
                Return CType(curObj("ExecutablePath"), String)
            End Get
        End Property

        ' Ends the process (WMI method Win32_Process.Terminate); returns the method's ReturnValue, 0 when it ended.
        Public Function Terminate(ByVal Reason As UInteger) As UInteger
            Dim WmiObject = CType(curObj, System.Management.ManagementObject)
            Dim inParams As System.Management.ManagementBaseObject = WmiObject.GetMethodParameters("Terminate")
            inParams("Reason") = Reason
            Dim outParams As System.Management.ManagementBaseObject = WmiObject.InvokeMethod("Terminate", inParams, Nothing)
            Return System.Convert.ToUInt32(outParams.Properties("ReturnValue").Value)
        End Function
    End Class
End Namespace
