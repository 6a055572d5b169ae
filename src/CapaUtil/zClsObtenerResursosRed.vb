' Walks the Windows network browse hierarchy through the mpr.dll enumeration functions and appends
' the remote name of each shared disk or printer found to a caller's DataTable. The public Sub
' starts a depth-limited walk. The private overload opens an enumeration handle on one container
' and reads NETRESOURCE records in batches into an unmanaged buffer. It adds qualifying records as
' rows, then recurses into each record. The current depth lives in a shared field that is raised
' before each nested call and restored afterwards.
Imports System.Runtime.InteropServices
Public Class zClsObtenerResursosRed
    Public Enum enumTipoRecursos
        Impresoras
        Directorios
        Todo
    End Enum
#Region "PINVOKED"

#Region " constants "

    ''' <summary>
    ''' These values are passed straight to the API, so each must equal the API's own numeric
    ''' constant.
    ''' </summary>
    Public Enum RESOURCE_TYPE As Integer
        RESOURCETYPE_ANY = 0
        RESOURCETYPE_DISK = &H1
        RESOURCETYPE_PRINT = &H2
        RESOURCETYPE_RESERVED = &H8
    End Enum

    Public Enum RESOURCE_SCOPE As Integer
        RESOURCE_CONNECTED = 1
        RESOURCE_GLOBALNET = 2
        RESOURCE_REMEMBERED = 3
        RESOURCE_RECENT = 4
        RESOURCE_CONTEXT = 5
    End Enum

    Public Enum RESOURCE_USAGE As Integer
        RESOURCEUSAGE_CONNECTABLE = &H1
        RESOURCEUSAGE_CONTAINER = &H2
        RESOURCEUSAGE_NOLOCALDEVICE = &H4
        RESOURCEUSAGE_SIBLING = &H8

        RESOURCEUSAGE_ATTACHED = &H16
        RESOURCEUSAGE_ALL = &H17
    End Enum

    Public Enum RESOURCE_DISPLAYTYPE As Integer
        RESOURCEDISPLAYTYPE_GENERIC = &H0
        RESOURCEDISPLAYTYPE_DOMAIN = &H1
        RESOURCEDISPLAYTYPE_SERVER = &H2
        RESOURCEDISPLAYTYPE_SHARE = &H3
        RESOURCEDISPLAYTYPE_FILE = &H4
        RESOURCEDISPLAYTYPE_GROUP = &H5
        RESOURCEDISPLAYTYPE_NETWORK = &H6
        RESOURCEDISPLAYTYPE_ROOT = &H7
        RESOURCEDISPLAYTYPE_SHAREADMIN = &H8
        RESOURCEDISPLAYTYPE_DIRECTORY = &H9
        RESOURCEDISPLAYTYPE_TREE = &H10
        RESOURCEDISPLAYTYPE_NDSCONTAINER = &H11
    End Enum

#End Region

    ''' <summary>
    ''' Sequential layout lets Marshal.PtrToStructure read records laid out by the API: four
    ''' integers followed by four string pointers. The strings marshal as ANSI, matching the "A"
    ''' entry points declared below.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Private Structure NETRESOURCE
        Public dwScope As RESOURCE_SCOPE
        Public dwType As RESOURCE_TYPE
        Public dwDisplayType As RESOURCE_DISPLAYTYPE
        Public dwUsage As RESOURCE_USAGE
        Public lpLocalName As String
        Public lpRemoteName As String
        Public lpComment As String
        Public lpProvider As String
    End Structure


    'Function declaration for accessing the network API.
    Private Declare Function WNetOpenEnum Lib "mpr.dll" Alias "WNetOpenEnumA" (ByVal dwScope As Integer, ByVal dwType As Integer, ByVal dwUsage As Integer, ByRef lpNetResource As NETRESOURCE, ByRef lphEnum As IntPtr) As Integer

    ''' <summary>
    ''' lpcCount is in/out: it holds the requested entry count on entry and the returned count on
    ''' exit. lpBufferSize is the buffer size in bytes.
    ''' </summary>
    Private Declare Function WNetEnumResource Lib "mpr.dll" Alias "WNetEnumResourceA" (ByVal hEnum As IntPtr, ByRef lpcCount As Integer, ByVal lpBuffer As IntPtr, ByRef lpBufferSize As Integer) As Integer

    Private Declare Function WNetCloseEnum Lib "mpr.dll" (ByVal hEnum As IntPtr) As Integer

#End Region

    ''' <summary>
    ''' Recursion depth shared across the nested calls. Rows are written only for records read while
    ''' it exceeds 2.
    ''' </summary>
    Private Shared NivelActual As Integer
    Private Shared Provider As String
    Private Shared Domain As String
    Private Shared NombrePC As String
#Region "RECURSOS COMPARTIDOS"
    ''' <summary>
    ''' Starts from an empty NETRESOURCE with a depth limit of 3 and no start domain. Starting from
    ''' depth 0, the nested calls raise it to 1, 2 and then 3, and only records read at depth 3 are
    ''' added. Depth 3 equals the limit, so the walk goes no deeper.
    ''' </summary>
    Public Shared Sub ObtenerRecursosRed(ByRef dt As DataTable, ByVal NombreColumnaRecurso As String, ByVal tipoRecursos As enumTipoRecursos)
        Dim Net As New NETRESOURCE
        ObtenerRecursosRed(Net, 3, dt, NombreColumnaRecurso, "", tipoRecursos)
    End Sub
    Private Shared Sub ObtenerRecursosRed(ByRef Net As NETRESOURCE, ByVal LimiteNivel As Integer, ByRef dt As DataTable, ByVal NombreColumnaRecurso As String, ByVal StartDom As String, ByVal tipoRecursos As enumTipoRecursos)
        Dim Next_iter As New NETRESOURCE
        Dim Count, Level As Integer
        Dim hEnum As IntPtr
        Dim bufPtr As System.IntPtr

        Dim dr As DataRow

        If IsNothing(Net) Then
            NivelActual = 0
            Provider = ""
            Domain = ""
            NombrePC = ""
            If StartDom <> "" Then
                'User specified a domain to begin with
                Provider = "Microsoft Windows Network"
                Domain = StartDom
                NivelActual = 2
                'Assign parameters for an API call
                Next_iter.dwDisplayType = RESOURCE_DISPLAYTYPE.RESOURCEDISPLAYTYPE_DOMAIN
                Next_iter.dwScope = RESOURCE_SCOPE.RESOURCE_GLOBALNET
                Next_iter.dwType = RESOURCE_TYPE.RESOURCETYPE_ANY
                Next_iter.dwUsage = RESOURCE_USAGE.RESOURCEUSAGE_CONTAINER
                Next_iter.lpProvider = "Microsoft Windows Network"
                Next_iter.lpRemoteName = StartDom

                Level = WNetOpenEnum(RESOURCE_SCOPE.RESOURCE_GLOBALNET, RESOURCE_TYPE.RESOURCETYPE_ANY, 0, Next_iter, hEnum)
            Else
                'Start at the top and enumerate all visible domains and workgroups.
                Level = WNetOpenEnum(RESOURCE_SCOPE.RESOURCE_GLOBALNET, RESOURCE_TYPE.RESOURCETYPE_ANY, RESOURCE_USAGE.RESOURCEUSAGE_CONTAINER, Nothing, hEnum)
            End If
        Else
            'A network resource was passed to EnumerateFunc
            Level = WNetOpenEnum(RESOURCE_SCOPE.RESOURCE_GLOBALNET, RESOURCE_TYPE.RESOURCETYPE_ANY, 0, Net, hEnum)
        End If

        ' A zero result means the handle opened. If the open fails, this call adds nothing. One
        ' 16384-byte buffer is allocated per call and reused for every batch. The Finally frees it
        ' and closes the handle, including on the early Exit Sub.
        If Level = 0 Then
            'If the WNetOpenEnum call succeeded, loop through the
            'network neighborhood hierarchy using recursive calls
            'to this same subroutine.
            Count = 16384
            bufPtr = System.Runtime.InteropServices.Marshal.AllocHGlobal(Count)
            Dim enumr As Integer
            Dim bufPtrInt As IntPtr
            Dim i As Integer

            Try
                Do
                    'Get list of resources and set
                    'enumr to the number of resources in the list
                    bufPtrInt = bufPtr
                    ' -1 asks for as many entries as fit in the buffer. On return, enumr holds how
                    ' many were written.
                    enumr = -1
                    Level = WNetEnumResource(hEnum, enumr, bufPtrInt, Count)

                    ' A positive result other than 259 abandons this container. A result of 259
                    ' lets the current batch be processed and then ends the Do loop.
                    If Level > 0 And Level <> 259 Then
                        'If an error occured exit this procedure.
                        Exit Sub
                    End If
                    For i = 1 To enumr
                        ' Records lie back to back, so the pointer advances by the marshalled size
                        ' of one NETRESOURCE. Each record is copied into Next_iter before the
                        ' nested call, which uses its own buffer.
                        Next_iter = DirectCast(Marshal.PtrToStructure(bufPtrInt, GetType(NETRESOURCE)), NETRESOURCE)

                        bufPtrInt = New IntPtr(bufPtrInt.ToInt64() + Marshal.SizeOf(GetType(NETRESOURCE)))

                        If NivelActual > 2 Then
                            Dim isDisk As Boolean = (tipoRecursos = enumTipoRecursos.Directorios Or tipoRecursos = enumTipoRecursos.Todo) And Next_iter.dwType = RESOURCE_TYPE.RESOURCETYPE_DISK
                            Dim isPrinter As Boolean = (tipoRecursos = enumTipoRecursos.Impresoras Or tipoRecursos = enumTipoRecursos.Todo) And Next_iter.dwType = RESOURCE_TYPE.RESOURCETYPE_PRINT
                            If (isDisk Or isPrinter) Then
                                dr = dt.NewRow
                                dr(NombreColumnaRecurso) = Next_iter.lpRemoteName
                                dt.Rows.Add(dr)
                            End If
                        End If
                        ' Every record is descended into, whatever its type, until the limit is
                        ' reached. The Finally restores the depth even if the nested call throws.
                        If NivelActual < LimiteNivel Then
                            NivelActual = NivelActual + 1
                            Try
                                ObtenerRecursosRed(Next_iter, LimiteNivel, dt, NombreColumnaRecurso, StartDom, tipoRecursos)
                            Finally
                                NivelActual = NivelActual - 1
                            End Try
                        End If
                    Next
                Loop While Not (Level = 259)
            Finally
                System.Runtime.InteropServices.Marshal.FreeHGlobal(bufPtr)
                WNetCloseEnum(hEnum)
            End Try
        End If
    End Sub
#End Region

End Class
