' Fills in the starting values of a new header record when the base maintenance class calls its
' header-defaults hook. Every field is written onto ageh. Codigo starts at 1 and the change date
' starts at the latest date the helper returns. PorExceso starts True, every other flag starts
' False, and the remaining numeric settings start at zero.
Partial Public Class TariffHeaderMaintenance
    Inherits CapaUtil.zMantenimiento


    ''' <summary>
    ''' Override of the base class hook. The base class decides when it runs. Each assignment is
    ''' independent, so the order of the lines carries no meaning.
    ''' </summary>
    Protected Overrides Sub ValoresInicialesCabecera(ByRef row As DataRow)
        ageh.Codigo = 1
        ' The change date starts at the latest date CapaUtil.zSQL.FechaMaxima gives.
        ageh.FechaModificacion = CapaUtil.zSQL.FechaMaxima()
        ageh.Password = 0
        ageh.TodosSegunSeleccion = 0

        ' The P1 to P5 pattern repeats in many groups below, and every group sets five slots. A
        ' field added to one group usually needs a partner in the others.
        ageh.P1 = False
        ageh.P2 = False
        ageh.P3 = False
        ageh.P4 = False
        ageh.P5 = False

        ageh.P1Perf = False
        ageh.P2Perf = False
        ageh.P3Perf = False
        ageh.P4Perf = False
        ageh.P5Perf = False

        ' This grid and the next four blocks cover rows P1 to P5 against columns 2 to 9. That
        ' gives 5 × 8 = 40 flags, and the Perf grid below adds another 40.
        ageh.P1P2 = False
        ageh.P1P3 = False
        ageh.P1P4 = False
        ageh.P1P5 = False
        ageh.P1P6 = False
        ageh.P1P7 = False
        ageh.P1P8 = False
        ageh.P1P9 = False

        ageh.P2P2 = False
        ageh.P2P3 = False
        ageh.P2P4 = False
        ageh.P2P5 = False
        ageh.P2P6 = False
        ageh.P2P7 = False
        ageh.P2P8 = False
        ageh.P2P9 = False

        ageh.P3P2 = False
        ageh.P3P3 = False
        ageh.P3P4 = False
        ageh.P3P5 = False
        ageh.P3P6 = False
        ageh.P3P7 = False
        ageh.P3P8 = False
        ageh.P3P9 = False

        ageh.P4P2 = False
        ageh.P4P3 = False
        ageh.P4P4 = False
        ageh.P4P5 = False
        ageh.P4P6 = False
        ageh.P4P7 = False
        ageh.P4P8 = False
        ageh.P4P9 = False

        ageh.P5P2 = False
        ageh.P5P3 = False
        ageh.P5P4 = False
        ageh.P5P5 = False
        ageh.P5P6 = False
        ageh.P5P7 = False
        ageh.P5P8 = False
        ageh.P5P9 = False

        ageh.P1P2Perf = False
        ageh.P1P3Perf = False
        ageh.P1P4Perf = False
        ageh.P1P5Perf = False
        ageh.P1P6Perf = False
        ageh.P1P7Perf = False
        ageh.P1P8Perf = False
        ageh.P1P9Perf = False

        ageh.P2P2Perf = False
        ageh.P2P3Perf = False
        ageh.P2P4Perf = False
        ageh.P2P5Perf = False
        ageh.P2P6Perf = False
        ageh.P2P7Perf = False
        ageh.P2P8Perf = False
        ageh.P2P9Perf = False

        ageh.P3P2Perf = False
        ageh.P3P3Perf = False
        ageh.P3P4Perf = False
        ageh.P3P5Perf = False
        ageh.P3P6Perf = False
        ageh.P3P7Perf = False
        ageh.P3P8Perf = False
        ageh.P3P9Perf = False

        ageh.P4P2Perf = False
        ageh.P4P3Perf = False
        ageh.P4P4Perf = False
        ageh.P4P5Perf = False
        ageh.P4P6Perf = False
        ageh.P4P7Perf = False
        ageh.P4P8Perf = False
        ageh.P4P9Perf = False

        ageh.P5P2Perf = False
        ageh.P5P3Perf = False
        ageh.P5P4Perf = False
        ageh.P5P5Perf = False
        ageh.P5P6Perf = False
        ageh.P5P7Perf = False
        ageh.P5P8Perf = False
        ageh.P5P9Perf = False

        ' PAC, PBC and their Perf versions add four groups of five, so 20 more flags, all cleared.
        ageh.PAC1 = False
        ageh.PAC2 = False
        ageh.PAC3 = False
        ageh.PAC4 = False
        ageh.PAC5 = False

        ageh.PBC1 = False
        ageh.PBC2 = False
        ageh.PBC3 = False
        ageh.PBC4 = False
        ageh.PBC5 = False

        ageh.PAC1Perf = False
        ageh.PAC2Perf = False
        ageh.PAC3Perf = False
        ageh.PAC4Perf = False
        ageh.PAC5Perf = False

        ageh.PBC1Perf = False
        ageh.PBC2Perf = False
        ageh.PBC3Perf = False
        ageh.PBC4Perf = False
        ageh.PBC5Perf = False

        ageh.P1Fast = False
        ageh.P2Fast = False
        ageh.P3Fast = False
        ageh.P4Fast = False
        ageh.P5Fast = False

        ' Both amount flags start cleared together.
        ageh.ImporteAdicional = False
        ageh.ImporteBase = False

        ' NoModifPrecios also starts False, so a new header sets none of these price-change flags.
        ageh.ModPrecioSalonesPAX = False
        ageh.ModPrecioSalonesPLUS = False
        ageh.ModTarifas = False
        ageh.ModPreciosPactadosClientes = False
        ageh.NoModifPrecios = False

        ageh.P1Suplemento = False
        ageh.P2Suplemento = False
        ageh.P3Suplemento = False
        ageh.P4Suplemento = False
        ageh.P5Suplemento = False

        ageh.P1Tratamientos = False
        ageh.P2Tratamientos = False
        ageh.P3Tratamientos = False
        ageh.P4Tratamientos = False
        ageh.P5Tratamientos = False

        ageh.P1PerTyC = False
        ageh.P2PerTyC = False
        ageh.P3PerTyC = False
        ageh.P4PerTyC = False
        ageh.P5PerTyC = False

        ' PorExceso is the only flag that starts True. AumentoGen, RedondeoGen and
        ' TipoActualizacion start at the zero value of their numeric fields.
        ageh.Activar_Cambio_IVA = False
        ageh.AumentoGen = 0
        ageh.PorExceso = True
        ageh.RedondeoGen = 0
        ageh.TipoActualizacion = 0
    End Sub

End Class
