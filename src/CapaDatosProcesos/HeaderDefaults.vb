' Sets up a maintenance object for VAT change settings. The constructor binds an empty typed
' header table and a typed lines table to the zMantenimiento base, and the two overridden hooks
' capture the header row and then fill it with defaults. EnlaceTipadoCabecera stores the row it
' receives in SELECTOR. ValoresInicialesCabecera writes every default through SELECTOR, so the
' base must call EnlaceTipadoCabecera before it. Codigo starts at 1 and the modification date gets
' its own value; of the other columns set here, PorExceso alone starts True and the rest start at
' 0 or False.
Imports CapaUtil

''' <summary>
''' Supplies the starting values for a new VAT change settings record in the maintenance screen
''' inherited from zMantenimiento.
''' </summary>
Public Class HeaderDefaults
    Inherits zMantenimiento

    ''' <summary>
    ''' The settings row (DsCambioIVA.CambiosIVA_Cabecera) the screen edits.
    ''' </summary>
    Public SELECTOR As CapaDatos.DsCambioIVA.CambiosIVA_CabeceraRow

    ''' <summary>
    ''' The VAT change settings with their change lines (1), CambiosIVA_Lineas.
    ''' </summary>
    Public Sub New()
        ' The 0 goes to the base constructor unchanged, and the base decides what it means.
        MyBase.New(0)
        ' The header table is bound first and the lines table second; both start with no rows.
        EnlaceCabecera(New CapaDatos.DsCambioIVA.CambiosIVA_CabeceraDataTable)
        ' The lines table is registered under index 1, the number the constructor summary pairs
        ' with CambiosIVA_Lineas.
        EnlaceLineas(1, New CapaDatos.DsCambioIVA.CambiosIVA_LineasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ' The untyped DataRow is converted to the typed header row at run time, so a row from any
        ' other table raises InvalidCastException here.
        SELECTOR = dr
    End Sub


#Region "Default values"

    ''' <summary>
    ''' Fills the header defaults on SELECTOR: code 1, no password, and every service, cost-update,
    ''' supplement and price-change flag cleared.
    ''' </summary>
    Protected Overrides Sub ValoresInicialesCabecera(ByRef r As DataRow)
        ' Values are written through SELECTOR, not through the r parameter, so SELECTOR must
        ' already hold the new row; if it is still Nothing, the first assignment raises
        ' NullReferenceException.
        With SELECTOR
            .Codigo = 1
            ' A new record starts with zSQL.FechaMaxima as its modification date, the latest
            ' date available, not the current time.
            .FechaModificacion = zSQL.FechaMaxima

            .Password = 0

            .TodosSegunSeleccion = 0

            ' Servicios Prestados
            .P1 = False
            .P2 = False
            .P3 = False
            .P4 = False
            .P5 = False
            .P1Perf = False
            .P2Perf = False
            .P3Perf = False
            .P4Perf = False
            .P5Perf = False

            ' The grid pairs each of P1 to P5 with each of P2 to P9, which gives 5 × 8 = 40 flags,
            ' all starting False.
            .P1P2 = False
            .P1P3 = False
            .P1P4 = False
            .P1P5 = False
            .P1P6 = False
            .P1P7 = False
            .P1P8 = False
            .P1P9 = False
            .P2P2 = False
            .P2P3 = False
            .P2P4 = False
            .P2P5 = False
            .P2P6 = False
            .P2P7 = False
            .P2P8 = False
            .P2P9 = False
            .P3P2 = False
            .P3P3 = False
            .P3P4 = False
            .P3P5 = False
            .P3P6 = False
            .P3P7 = False
            .P3P8 = False
            .P3P9 = False
            .P4P2 = False
            .P4P3 = False
            .P4P4 = False
            .P4P5 = False
            .P4P6 = False
            .P4P7 = False
            .P4P8 = False
            .P4P9 = False
            .P5P2 = False
            .P5P3 = False
            .P5P4 = False
            .P5P5 = False
            .P5P6 = False
            .P5P7 = False
            .P5P8 = False
            .P5P9 = False

            ' Servicios Prestados Perfeccionados
            .P1P2Perf = False
            .P1P3Perf = False
            .P1P4Perf = False
            .P1P5Perf = False
            .P1P6Perf = False
            .P1P7Perf = False
            .P1P8Perf = False
            .P1P9Perf = False
            .P2P2Perf = False
            .P2P3Perf = False
            .P2P4Perf = False
            .P2P5Perf = False
            .P2P6Perf = False
            .P2P7Perf = False
            .P2P8Perf = False
            .P2P9Perf = False
            .P3P2Perf = False
            .P3P3Perf = False
            .P3P4Perf = False
            .P3P5Perf = False
            .P3P6Perf = False
            .P3P7Perf = False
            .P3P8Perf = False
            .P3P9Perf = False
            .P4P2Perf = False
            .P4P3Perf = False
            .P4P4Perf = False
            .P4P5Perf = False
            .P4P6Perf = False
            .P4P7Perf = False
            .P4P8Perf = False
            .P4P9Perf = False
            .P5P2Perf = False
            .P5P3Perf = False
            .P5P4Perf = False
            .P5P5Perf = False
            .P5P6Perf = False
            .P5P7Perf = False
            .P5P8Perf = False
            .P5P9Perf = False

            ' Actualizaciones Costes
            .PAC1 = False
            .PAC2 = False
            .PAC3 = False
            .PAC4 = False
            .PAC5 = False
            .PBC1 = False
            .PBC2 = False
            .PBC3 = False
            .PBC4 = False
            .PBC5 = False
            .PAC1Perf = False
            .PAC2Perf = False
            .PAC3Perf = False
            .PAC4Perf = False
            .PAC5Perf = False
            .PBC1Perf = False
            .PBC2Perf = False
            .PBC3Perf = False
            .PBC4Perf = False
            .PBC5Perf = False

            ' These per-service flags use the same P1 to P5 numbering as the service flags above.
            .P1Fast = False
            .P2Fast = False
            .P3Fast = False
            .P4Fast = False
            .P5Fast = False

            .ImporteAdicional = False
            .ImporteBase = False

            .ModPrecioSalonesPAX = False
            .ModPrecioSalonesPLUS = False

            .ModTarifas = False
            .ModPreciosPactadosClientes = False
            .NoModifPrecios = False

            ' Supplement flags follow the same P1 to P5 numbering and start cleared.
            .P1Suplemento = False
            .P2Suplemento = False
            .P3Suplemento = False
            .P4Suplemento = False
            .P5Suplemento = False

            .P1Tratamientos = False
            .P2Tratamientos = False
            .P3Tratamientos = False
            .P4Tratamientos = False
            .P5Tratamientos = False

            ' PerTyC flags complete the per-service sets, again one each for P1 to P5.
            .P1PerTyC = False
            .P2PerTyC = False
            .P3PerTyC = False
            .P4PerTyC = False
            .P5PerTyC = False

            ' Actualizar Servicios
            .Activar_Cambio_IVA = False

            .AumentoGen = 0
            ' PorExceso is the only column in the record that starts True, while AumentoGen and
            ' RedondeoGen start at zero.
            .PorExceso = True
            .RedondeoGen = 0

            .TipoActualizacion = 0
        End With
    End Sub

#End Region

End Class
