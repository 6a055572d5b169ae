''' <summary>
''' Commission grids follow the current representative through the dataset's foreign-key relations.
''' </summary>
Public Class RepresentativeEditForm

End Class
