Option Strict Off
Option Explicit On

Imports CapaUtil

Public Class SqlHelper
    Private WithEvents ObjDatos As zClsHerramientasSQL
End Class
