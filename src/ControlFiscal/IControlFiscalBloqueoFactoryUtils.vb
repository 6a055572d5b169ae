''' <summary>
''' Extension methods on IControlFiscalBloqueoFactory that each build a lock key by prefixing a
''' fixed operation tag to a NIF or terminal value, then pass it to GetBloqueoPorCadena with 5000
''' and 50 and return its IDisposable. Because the prefixes differ, NIF "B1" gives the separate keys
''' "CrearDocumentoNIF_B1" and "ValidarDocumentoNIF_B1".
''' </summary>
Public Module IControlFiscalBloqueoFactoryUtils

    <Runtime.CompilerServices.Extension()>
    Public Function GetBloqueoCrearDocumentoNIF(Factory As IControlFiscalBloqueoFactory, sNIF As String) As IDisposable
        Dim Cadena As String = String.Format("CrearDocumentoNIF_{0}", sNIF)
        Return Factory.GetBloqueoPorCadena(Cadena, 5000, 50)
    End Function

    <Runtime.CompilerServices.Extension()>
    Public Function GetBloqueoValidarDocumentoNIF(Factory As IControlFiscalBloqueoFactory, sNIF As String) As IDisposable
        Dim Cadena As String = String.Format("ValidarDocumentoNIF_{0}", sNIF)
        Return Factory.GetBloqueoPorCadena(Cadena, 5000, 50)
    End Function

    <Runtime.CompilerServices.Extension()>
    Public Function GetBloqueoTerminalVerifactuSIF(Factory As IControlFiscalBloqueoFactory, sTerminal As String) As IDisposable
        Dim Cadena As String = String.Format("SIF_Verifactu_{0}", sTerminal)
        Return Factory.GetBloqueoPorCadena(Cadena, 5000, 50)
    End Function

End Module
