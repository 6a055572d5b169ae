Imports CapaDatos_Gestion

''' <summary>
''' Codigo and Descripcion bind to Tipos_Articulos through ArticleTypesSource, set in
''' InitializeComponent.
''' </summary>
Public Class ArticleTypesForm


End Class
