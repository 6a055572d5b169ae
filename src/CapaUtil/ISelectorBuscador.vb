''' <summary>
''' Inherits IDisposable, so call Dispose once ShowDialog has returned and its result has been read.
''' D and R limit the table and row types to DataTable and DataRow or their subclasses.
''' </summary>
Public Interface ISelectorBuscador(Of D As DataTable, R As DataRow)
    Inherits IDisposable

    Sub EstablecerIndexOrdenacion(ByVal index As Integer)

    ''' <summary>
    ''' Mapea en el grid la consulta generada a partir de los parámetros de búsqueda
    ''' </summary>
    ''' <param name="sFrom"></param>
    ''' <param name="sSelect"></param>
    ''' <param name="sWHERE"></param>
    ''' <param name="sORDER_BY"></param>
    ''' <param name="xMaxIndex">Si xMaxIndex > 0 no ejecuta la consulta, si no que se supone rellenado el datatable</param>
    ''' <remarks></remarks>
    Overloads Sub EnlaceDatos(sFrom As String, sSelect As String, Optional ByVal sWHERE As String = "", Optional ByVal sORDER_BY As String = "", Optional xMaxIndex As Integer = 0)

    ''' <summary>
    ''' Mapea en el grid cargando el datatable con el parámetro
    ''' </summary>
    ''' <param name="Dt"></param>
    ''' <remarks></remarks>
    Overloads Sub EnlaceDatos(Dt As D)

    ''' <summary>
    ''' Mapea en el grid un datatable cargado y con las filas cargadas, indica el nº total de filas en xMaxIndex
    ''' </summary>
    ''' <param name="Dt"></param>
    ''' <param name="xMaxIndex"></param>
    ''' <remarks></remarks>
    Overloads Sub EnlaceDatos(Dt As D, xMaxIndex As Integer)

    ReadOnly Property CodSeleccionado As String
    ReadOnly Property CodSeleccionadoN As String()
    ReadOnly Property RowSeleccionado As R

    Overloads Function ShowDialog() As DialogResult

    ''' <summary>
    ''' Both forms return the DialogResult; this one shows the dialog over the given owner window.
    ''' </summary>
    Overloads Function ShowDialog(ByVal owner As System.Windows.Forms.IWin32Window) As DialogResult

End Interface
