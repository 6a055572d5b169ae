' Declares the class with an empty body, adding no fields, handlers or logic.
Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaUtil

Public Class PublicRelationsForm


End Class
