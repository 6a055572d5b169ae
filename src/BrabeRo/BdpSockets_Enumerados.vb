Namespace BdpSockets_Enumerados
''' <summary>
''' The socket commands that answer under a catalog number: a command's sID is its number as text,
''' and Config_WebService_Comandos.Comando stores that number for each command a user may call.
''' </summary>
<Serializable()>
Public Enum Comando As Integer
  WebLink_Login = 1
  WebLink_getStock = 2
  WebLink_getListStock = 3
  WebLink_updateStock = 4
  WebLink_updateMassiveStock = 5
  WebLink_updateMassiveInventory = 6
  WebLink_isItemInventariable = 7
  WebLink_getItemSAC = 8
  WebLink_getInfoSAC = 9
  WebLink_getPOSArticlesList = 10
  WebLink_getPOSSupplementsProfile = 11
  WebLink_getSupplementsProfiles = 12
  WebLink_crearFamiliaArticulos = 13
  WebLink_crearSubFamiliaArticulos = 14
  WebLink_Regularizations = 15
  WebLink_Transfers = 16
End Enum

Public Module CommandListProvider
  ''' <summary>
  ''' Every catalog command with its name, in catalog order (the configuration's command list).
  ''' </summary>
  Public Function GetCommandList() As Dictionary(Of Comando, String)
    Dim lista As New Dictionary(Of Comando, String)
    For Each cmd As Comando In [Enum].GetValues(GetType(Comando))
      lista.Add(cmd, cmd.ToString())
    Next
    Return lista
  End Function
End Module
End Namespace
