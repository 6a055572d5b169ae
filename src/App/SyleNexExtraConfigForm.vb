' Imports six namespaces for the public class SyleNexExtraConfigForm, whose shown body is empty.
Imports CapaDatosProcesos
Imports CapaUtil
Imports CapaDatos
Imports CapaRecursos
Imports FormsBasicos
Imports CapaDatos_Gestion

Public Class SyleNexExtraConfigForm
End Class
