' Its behavior comes entirely from ClsSolFormBase; FrmUtilidades adds no members.
Imports GALVONIA.WelraNor
Imports System.Net.Sockets
Imports Perifericos
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatos

Namespace UseHermes
Public Class FrmUtilidades

    Inherits ClsSolFormBase
End Class
End Namespace
