' Declares the class ModistasForm, whose body holds only empty regions and declares no members.
Imports CapaUtil.Utilidades.Criptografia
Imports CapaUtil.Utilidades.SerieFicherosTexto
Imports CapaUtil.Utilidades
Imports CapaUtil
Imports CapaDatos
Imports CapaDatos.DbRecursos
Imports CapaRecursos


Public Class ModistasForm


#Region " ENUMERADOS "


#End Region

#Region " Declaraciones "

#End Region


End Class
