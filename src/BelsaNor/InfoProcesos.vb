Imports System.Management
Imports BelsaNor.ROOT.CIMV2

Public Module InfoProcesos
    ''' <summary>
    ''' Public and mutable: editing these lists changes what ListaProcesosPropiosActivos reports.
    ''' </summary>
    Public _FiltroCarpetaInicial As New List(Of String) From {
        "Renverel-Net",
        "Mireto-Net"
        }
    Public _FiltroCarpetaFinal As New List(Of String) From {
        "Prog",
        "FiscalCore"
        }
    ''' <summary>
    ''' One entry per matching process, so the same path repeats when several instances are running.
    ''' </summary>
    Public Function ListaProcesosPropiosActivos() As List(Of String)
        Dim oListaSalida As New List(Of String)
        Dim oLista = ListaManagementFiltrada(_FiltroCarpetaInicial, _FiltroCarpetaFinal)

        For Each MO In oLista
            Using oProcess As New Process(MO)
                oListaSalida.Add(oProcess.ExecutablePath)
            End Using
        Next

        Return oListaSalida
    End Function
    Public Function ListaManagementFiltrada(FiltroCarpetaInicial As List(Of String), FiltroCarpetaFinal As List(Of String)) As List(Of ManagementObject)
        Dim oListaSalida As New List(Of ManagementObject)
        Dim moListaSinFiltrar = ListaManagementObject("root\CIMV2",
                                                      "Select * From Win32_Process")
        For Each MO In moListaSinFiltrar
            Using oProcess As New Process(MO)
                If CumpleFiltro(oProcess.ExecutablePath, FiltroCarpetaInicial, FiltroCarpetaFinal) Then
                    oListaSalida.Add(MO)
                End If
            End Using
        Next

        Return oListaSalida
    End Function

    'convertir path en un array de carpetas separadas por \
    'contar las carpetas
    'tomar y comparar la segunda carpeta, la penúltima
    Private Function CumpleFiltro(sPath As String, FiltroCarpetaInicial As List(Of String), FiltroCarpetaFinal As List(Of String)) As Boolean
        ' A process without a readable path is never matched.
        If sPath Is Nothing Then Return False
        Dim Disecado = sPath.Split(New String() {"\"},
                               StringSplitOptions.None)

        ' Needs at least four segments. Example: "C:\Renverel-Net\Prog\app.exe" splits into C:,
        ' Renverel-Net, Prog, app.exe. Segment 1 is checked against the first list and the one
        ' before the file name against the second, both ignoring case.
        If Disecado Is Nothing OrElse Disecado.GetUpperBound(0) < 3 Then
            Return False
        End If
        Dim CarpetaInicial = Disecado(1)
        Dim CarpetaFinal = Disecado(Disecado.GetUpperBound(0) - 1)
        Dim CumpleCarpetaInicial As Boolean
        Dim CumpleCarpetaFinal As Boolean

        For Each sCarpetaInicial In FiltroCarpetaInicial
            If String.Compare(CarpetaInicial, sCarpetaInicial, True) = 0 Then CumpleCarpetaInicial = True
        Next

        For Each sCarpetaFinal In FiltroCarpetaFinal
            If String.Compare(CarpetaFinal, sCarpetaFinal, True) = 0 Then CumpleCarpetaFinal = True
        Next
        Return CumpleCarpetaInicial And CumpleCarpetaFinal
    End Function
End Module
