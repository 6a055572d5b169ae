' Declares a command class with no members of its own, so its behaviour comes from the generic
' socket command base, closed over the call-waiter input and output types.
Imports System.Collections.Concurrent
Imports BrabeRo.clases.Validadores
Imports BrabeRo.WebLink_Comandos_InOut
Imports Newtonsoft.Json
Imports SuperWebSocket
Imports System.Web
Imports System.Web.Caching
Imports System.Xml.Serialization
Imports ControlFiscal
Imports SuperSocket

Public Class WebLinkCommand

    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputCallWaiter, BrabeRo.WebLink_Comandos_InOut.wsOutputCallWaiter)

End Class
