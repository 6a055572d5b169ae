' Defines a form that adds no members to what it inherits from CapaUtil.zFormBase.
Imports CapaDatos
#Disable Warning BC42105
#Disable Warning BC42504


Public Class FichaSaludForm
    Inherits CapaUtil.zFormBase

#Enable Warning BC42504
#Enable Warning BC42105
End Class
