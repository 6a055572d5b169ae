Partial Public Class DsCambioIVA
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CambiosIVA_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of CambiosIVA_CabeceraRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnFechaModificacion As Global.System.Data.DataColumn
        
        Private columnP1 As Global.System.Data.DataColumn
        
        Private columnP2 As Global.System.Data.DataColumn
        
        Private columnP3 As Global.System.Data.DataColumn
        
        Private columnP4 As Global.System.Data.DataColumn
        
        Private columnP5 As Global.System.Data.DataColumn
        
        Private columnP1P2 As Global.System.Data.DataColumn
        
        Private columnP1P3 As Global.System.Data.DataColumn
        
        Private columnP1P4 As Global.System.Data.DataColumn
        
        Private columnP1P5 As Global.System.Data.DataColumn
        
        Private columnP1P6 As Global.System.Data.DataColumn
        
        Private columnP1P7 As Global.System.Data.DataColumn
        
        Private columnP1P8 As Global.System.Data.DataColumn
        
        Private columnP1P9 As Global.System.Data.DataColumn
        
        Private columnP2P2 As Global.System.Data.DataColumn
        
        Private columnP2P3 As Global.System.Data.DataColumn
        
        Private columnP2P4 As Global.System.Data.DataColumn
        
        Private columnP2P5 As Global.System.Data.DataColumn
        
        Private columnP2P6 As Global.System.Data.DataColumn
        
        Private columnP2P7 As Global.System.Data.DataColumn
        
        Private columnP2P8 As Global.System.Data.DataColumn
        
        Private columnP2P9 As Global.System.Data.DataColumn
        
        Private columnP3P2 As Global.System.Data.DataColumn
        
        Private columnP3P3 As Global.System.Data.DataColumn
        
        Private columnP3P4 As Global.System.Data.DataColumn
        
        Private columnP3P5 As Global.System.Data.DataColumn
        
        Private columnP3P6 As Global.System.Data.DataColumn
        
        Private columnP3P7 As Global.System.Data.DataColumn
        
        Private columnP3P8 As Global.System.Data.DataColumn
        
        Private columnP3P9 As Global.System.Data.DataColumn
        
        Private columnP4P2 As Global.System.Data.DataColumn
        
        Private columnP4P3 As Global.System.Data.DataColumn
        
        Private columnP4P4 As Global.System.Data.DataColumn
        
        Private columnP4P5 As Global.System.Data.DataColumn
        
        Private columnP4P6 As Global.System.Data.DataColumn
        
        Private columnP4P7 As Global.System.Data.DataColumn
        
        Private columnP4P8 As Global.System.Data.DataColumn
        
        Private columnP4P9 As Global.System.Data.DataColumn
        
        Private columnP5P2 As Global.System.Data.DataColumn
        
        Private columnP5P3 As Global.System.Data.DataColumn
        
        Private columnP5P4 As Global.System.Data.DataColumn
        
        Private columnP5P5 As Global.System.Data.DataColumn
        
        Private columnP5P6 As Global.System.Data.DataColumn
        
        Private columnP5P7 As Global.System.Data.DataColumn
        
        Private columnP5P8 As Global.System.Data.DataColumn
        
        Private columnP5P9 As Global.System.Data.DataColumn
        
        Private columnPBC1 As Global.System.Data.DataColumn
        
        Private columnPBC2 As Global.System.Data.DataColumn
        
        Private columnPBC3 As Global.System.Data.DataColumn
        
        Private columnPBC4 As Global.System.Data.DataColumn
        
        Private columnPBC5 As Global.System.Data.DataColumn
        
        Private columnPAC1 As Global.System.Data.DataColumn
        
        Private columnPAC2 As Global.System.Data.DataColumn
        
        Private columnPAC3 As Global.System.Data.DataColumn
        
        Private columnPAC4 As Global.System.Data.DataColumn
        
        Private columnPAC5 As Global.System.Data.DataColumn
        
        Private columnP1Perf As Global.System.Data.DataColumn
        
        Private columnP2Perf As Global.System.Data.DataColumn
        
        Private columnP3Perf As Global.System.Data.DataColumn
        
        Private columnP4Perf As Global.System.Data.DataColumn
        
        Private columnP5Perf As Global.System.Data.DataColumn
        
        Private columnP1P2Perf As Global.System.Data.DataColumn
        
        Private columnP1P3Perf As Global.System.Data.DataColumn
        
        Private columnP1P4Perf As Global.System.Data.DataColumn
        
        Private columnP1P5Perf As Global.System.Data.DataColumn
        
        Private columnP1P6Perf As Global.System.Data.DataColumn
        
        Private columnP1P7Perf As Global.System.Data.DataColumn
        
        Private columnP1P8Perf As Global.System.Data.DataColumn
        
        Private columnP1P9Perf As Global.System.Data.DataColumn
        
        Private columnP2P2Perf As Global.System.Data.DataColumn
        
        Private columnP2P3Perf As Global.System.Data.DataColumn
        
        Private columnP2P4Perf As Global.System.Data.DataColumn
        
        Private columnP2P5Perf As Global.System.Data.DataColumn
        
        Private columnP2P6Perf As Global.System.Data.DataColumn
        
        Private columnP2P7Perf As Global.System.Data.DataColumn
        
        Private columnP2P8Perf As Global.System.Data.DataColumn
        
        Private columnP2P9Perf As Global.System.Data.DataColumn
        
        Private columnP3P2Perf As Global.System.Data.DataColumn
        
        Private columnP3P3Perf As Global.System.Data.DataColumn
        
        Private columnP3P4Perf As Global.System.Data.DataColumn
        
        Private columnP3P5Perf As Global.System.Data.DataColumn
        
        Private columnP3P6Perf As Global.System.Data.DataColumn
        
        Private columnP3P7Perf As Global.System.Data.DataColumn
        
        Private columnP3P8Perf As Global.System.Data.DataColumn
        
        Private columnP3P9Perf As Global.System.Data.DataColumn
        
        Private columnP4P2Perf As Global.System.Data.DataColumn
        
        Private columnP4P3Perf As Global.System.Data.DataColumn
        
        Private columnP4P4Perf As Global.System.Data.DataColumn
        
        Private columnP4P5Perf As Global.System.Data.DataColumn
        
        Private columnP4P6Perf As Global.System.Data.DataColumn
        
        Private columnP4P7Perf As Global.System.Data.DataColumn
        
        Private columnP4P8Perf As Global.System.Data.DataColumn
        
        Private columnP4P9Perf As Global.System.Data.DataColumn
        
        Private columnP5P2Perf As Global.System.Data.DataColumn
        
        Private columnP5P3Perf As Global.System.Data.DataColumn
        
        Private columnP5P4Perf As Global.System.Data.DataColumn
        
        Private columnP5P5Perf As Global.System.Data.DataColumn
        
        Private columnP5P6Perf As Global.System.Data.DataColumn
        
        Private columnP5P7Perf As Global.System.Data.DataColumn
        
        Private columnP5P8Perf As Global.System.Data.DataColumn
        
        Private columnP5P9Perf As Global.System.Data.DataColumn
        
        Private columnPBC1Perf As Global.System.Data.DataColumn
        
        Private columnPBC2Perf As Global.System.Data.DataColumn
        
        Private columnPBC3Perf As Global.System.Data.DataColumn
        
        Private columnPBC4Perf As Global.System.Data.DataColumn
        
        Private columnPBC5Perf As Global.System.Data.DataColumn
        
        Private columnPAC1Perf As Global.System.Data.DataColumn
        
        Private columnPAC2Perf As Global.System.Data.DataColumn
        
        Private columnPAC3Perf As Global.System.Data.DataColumn
        
        Private columnPAC4Perf As Global.System.Data.DataColumn
        
        Private columnPAC5Perf As Global.System.Data.DataColumn
        
        Private columnP1Fast As Global.System.Data.DataColumn
        
        Private columnP2Fast As Global.System.Data.DataColumn
        
        Private columnP3Fast As Global.System.Data.DataColumn
        
        Private columnP4Fast As Global.System.Data.DataColumn
        
        Private columnP5Fast As Global.System.Data.DataColumn
        
        Private columnModPrecioSalonesPLUS As Global.System.Data.DataColumn
        
        Private columnModPrecioSalonesPAX As Global.System.Data.DataColumn
        
        Private columnModTarifas As Global.System.Data.DataColumn
        
        Private columnModPreciosPactadosClientes As Global.System.Data.DataColumn
        
        Private columnNoModifPrecios As Global.System.Data.DataColumn
        
        Private columnActivar_Cambio_IVA As Global.System.Data.DataColumn
        
        Private columnTipoActualizacion As Global.System.Data.DataColumn
        
        Private columnAumentoGen As Global.System.Data.DataColumn
        
        Private columnRedondeoGen As Global.System.Data.DataColumn
        
        Private columnPorExceso As Global.System.Data.DataColumn
        
        Private columnP1Suplemento As Global.System.Data.DataColumn
        
        Private columnP2Suplemento As Global.System.Data.DataColumn
        
        Private columnP3Suplemento As Global.System.Data.DataColumn
        
        Private columnP4Suplemento As Global.System.Data.DataColumn
        
        Private columnP5Suplemento As Global.System.Data.DataColumn
        
        Private columnImporteBase As Global.System.Data.DataColumn
        
        Private columnImporteAdicional As Global.System.Data.DataColumn
        
        Private columnP1Tratamientos As Global.System.Data.DataColumn
        
        Private columnP2Tratamientos As Global.System.Data.DataColumn
        
        Private columnP3Tratamientos As Global.System.Data.DataColumn
        
        Private columnP4Tratamientos As Global.System.Data.DataColumn
        
        Private columnP5Tratamientos As Global.System.Data.DataColumn
        
        Private columnP1PerTyC As Global.System.Data.DataColumn
        
        Private columnP2PerTyC As Global.System.Data.DataColumn
        
        Private columnP3PerTyC As Global.System.Data.DataColumn
        
        Private columnP4PerTyC As Global.System.Data.DataColumn
        
        Private columnP5PerTyC As Global.System.Data.DataColumn
        
        Private columnTodosSegunSeleccion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnFechaModificacion = MyBase.Columns("FechaModificacion")
            Me.columnP1 = MyBase.Columns("P1")
            Me.columnP2 = MyBase.Columns("P2")
            Me.columnP3 = MyBase.Columns("P3")
            Me.columnP4 = MyBase.Columns("P4")
            Me.columnP5 = MyBase.Columns("P5")
            Me.columnP1P2 = MyBase.Columns("P1P2")
            Me.columnP1P3 = MyBase.Columns("P1P3")
            Me.columnP1P4 = MyBase.Columns("P1P4")
            Me.columnP1P5 = MyBase.Columns("P1P5")
            Me.columnP1P6 = MyBase.Columns("P1P6")
            Me.columnP1P7 = MyBase.Columns("P1P7")
            Me.columnP1P8 = MyBase.Columns("P1P8")
            Me.columnP1P9 = MyBase.Columns("P1P9")
            Me.columnP2P2 = MyBase.Columns("P2P2")
            Me.columnP2P3 = MyBase.Columns("P2P3")
            Me.columnP2P4 = MyBase.Columns("P2P4")
            Me.columnP2P5 = MyBase.Columns("P2P5")
            Me.columnP2P6 = MyBase.Columns("P2P6")
            Me.columnP2P7 = MyBase.Columns("P2P7")
            Me.columnP2P8 = MyBase.Columns("P2P8")
            Me.columnP2P9 = MyBase.Columns("P2P9")
            Me.columnP3P2 = MyBase.Columns("P3P2")
            Me.columnP3P3 = MyBase.Columns("P3P3")
            Me.columnP3P4 = MyBase.Columns("P3P4")
            Me.columnP3P5 = MyBase.Columns("P3P5")
            Me.columnP3P6 = MyBase.Columns("P3P6")
            Me.columnP3P7 = MyBase.Columns("P3P7")
            Me.columnP3P8 = MyBase.Columns("P3P8")
            Me.columnP3P9 = MyBase.Columns("P3P9")
            Me.columnP4P2 = MyBase.Columns("P4P2")
            Me.columnP4P3 = MyBase.Columns("P4P3")
            Me.columnP4P4 = MyBase.Columns("P4P4")
            Me.columnP4P5 = MyBase.Columns("P4P5")
            Me.columnP4P6 = MyBase.Columns("P4P6")
            Me.columnP4P7 = MyBase.Columns("P4P7")
            Me.columnP4P8 = MyBase.Columns("P4P8")
            Me.columnP4P9 = MyBase.Columns("P4P9")
            Me.columnP5P2 = MyBase.Columns("P5P2")
            Me.columnP5P3 = MyBase.Columns("P5P3")
            Me.columnP5P4 = MyBase.Columns("P5P4")
            Me.columnP5P5 = MyBase.Columns("P5P5")
            Me.columnP5P6 = MyBase.Columns("P5P6")
            Me.columnP5P7 = MyBase.Columns("P5P7")
            Me.columnP5P8 = MyBase.Columns("P5P8")
            Me.columnP5P9 = MyBase.Columns("P5P9")
            Me.columnPBC1 = MyBase.Columns("PBC1")
            Me.columnPBC2 = MyBase.Columns("PBC2")
            Me.columnPBC3 = MyBase.Columns("PBC3")
            Me.columnPBC4 = MyBase.Columns("PBC4")
            Me.columnPBC5 = MyBase.Columns("PBC5")
            Me.columnPAC1 = MyBase.Columns("PAC1")
            Me.columnPAC2 = MyBase.Columns("PAC2")
            Me.columnPAC3 = MyBase.Columns("PAC3")
            Me.columnPAC4 = MyBase.Columns("PAC4")
            Me.columnPAC5 = MyBase.Columns("PAC5")
            Me.columnP1Perf = MyBase.Columns("P1Perf")
            Me.columnP2Perf = MyBase.Columns("P2Perf")
            Me.columnP3Perf = MyBase.Columns("P3Perf")
            Me.columnP4Perf = MyBase.Columns("P4Perf")
            Me.columnP5Perf = MyBase.Columns("P5Perf")
            Me.columnP1P2Perf = MyBase.Columns("P1P2Perf")
            Me.columnP1P3Perf = MyBase.Columns("P1P3Perf")
            Me.columnP1P4Perf = MyBase.Columns("P1P4Perf")
            Me.columnP1P5Perf = MyBase.Columns("P1P5Perf")
            Me.columnP1P6Perf = MyBase.Columns("P1P6Perf")
            Me.columnP1P7Perf = MyBase.Columns("P1P7Perf")
            Me.columnP1P8Perf = MyBase.Columns("P1P8Perf")
            Me.columnP1P9Perf = MyBase.Columns("P1P9Perf")
            Me.columnP2P2Perf = MyBase.Columns("P2P2Perf")
            Me.columnP2P3Perf = MyBase.Columns("P2P3Perf")
            Me.columnP2P4Perf = MyBase.Columns("P2P4Perf")
            Me.columnP2P5Perf = MyBase.Columns("P2P5Perf")
            Me.columnP2P6Perf = MyBase.Columns("P2P6Perf")
            Me.columnP2P7Perf = MyBase.Columns("P2P7Perf")
            Me.columnP2P8Perf = MyBase.Columns("P2P8Perf")
            Me.columnP2P9Perf = MyBase.Columns("P2P9Perf")
            Me.columnP3P2Perf = MyBase.Columns("P3P2Perf")
            Me.columnP3P3Perf = MyBase.Columns("P3P3Perf")
            Me.columnP3P4Perf = MyBase.Columns("P3P4Perf")
            Me.columnP3P5Perf = MyBase.Columns("P3P5Perf")
            Me.columnP3P6Perf = MyBase.Columns("P3P6Perf")
            Me.columnP3P7Perf = MyBase.Columns("P3P7Perf")
            Me.columnP3P8Perf = MyBase.Columns("P3P8Perf")
            Me.columnP3P9Perf = MyBase.Columns("P3P9Perf")
            Me.columnP4P2Perf = MyBase.Columns("P4P2Perf")
            Me.columnP4P3Perf = MyBase.Columns("P4P3Perf")
            Me.columnP4P4Perf = MyBase.Columns("P4P4Perf")
            Me.columnP4P5Perf = MyBase.Columns("P4P5Perf")
            Me.columnP4P6Perf = MyBase.Columns("P4P6Perf")
            Me.columnP4P7Perf = MyBase.Columns("P4P7Perf")
            Me.columnP4P8Perf = MyBase.Columns("P4P8Perf")
            Me.columnP4P9Perf = MyBase.Columns("P4P9Perf")
            Me.columnP5P2Perf = MyBase.Columns("P5P2Perf")
            Me.columnP5P3Perf = MyBase.Columns("P5P3Perf")
            Me.columnP5P4Perf = MyBase.Columns("P5P4Perf")
            Me.columnP5P5Perf = MyBase.Columns("P5P5Perf")
            Me.columnP5P6Perf = MyBase.Columns("P5P6Perf")
            Me.columnP5P7Perf = MyBase.Columns("P5P7Perf")
            Me.columnP5P8Perf = MyBase.Columns("P5P8Perf")
            Me.columnP5P9Perf = MyBase.Columns("P5P9Perf")
            Me.columnPBC1Perf = MyBase.Columns("PBC1Perf")
            Me.columnPBC2Perf = MyBase.Columns("PBC2Perf")
            Me.columnPBC3Perf = MyBase.Columns("PBC3Perf")
            Me.columnPBC4Perf = MyBase.Columns("PBC4Perf")
            Me.columnPBC5Perf = MyBase.Columns("PBC5Perf")
            Me.columnPAC1Perf = MyBase.Columns("PAC1Perf")
            Me.columnPAC2Perf = MyBase.Columns("PAC2Perf")
            Me.columnPAC3Perf = MyBase.Columns("PAC3Perf")
            Me.columnPAC4Perf = MyBase.Columns("PAC4Perf")
            Me.columnPAC5Perf = MyBase.Columns("PAC5Perf")
            Me.columnP1Fast = MyBase.Columns("P1Fast")
            Me.columnP2Fast = MyBase.Columns("P2Fast")
            Me.columnP3Fast = MyBase.Columns("P3Fast")
            Me.columnP4Fast = MyBase.Columns("P4Fast")
            Me.columnP5Fast = MyBase.Columns("P5Fast")
            Me.columnModPrecioSalonesPLUS = MyBase.Columns("ModPrecioSalonesPLUS")
            Me.columnModPrecioSalonesPAX = MyBase.Columns("ModPrecioSalonesPAX")
            Me.columnModTarifas = MyBase.Columns("ModTarifas")
            Me.columnModPreciosPactadosClientes = MyBase.Columns("ModPreciosPactadosClientes")
            Me.columnNoModifPrecios = MyBase.Columns("NoModifPrecios")
            Me.columnActivar_Cambio_IVA = MyBase.Columns("Activar_Cambio_IVA")
            Me.columnTipoActualizacion = MyBase.Columns("TipoActualizacion")
            Me.columnAumentoGen = MyBase.Columns("AumentoGen")
            Me.columnRedondeoGen = MyBase.Columns("RedondeoGen")
            Me.columnPorExceso = MyBase.Columns("PorExceso")
            Me.columnP1Suplemento = MyBase.Columns("P1Suplemento")
            Me.columnP2Suplemento = MyBase.Columns("P2Suplemento")
            Me.columnP3Suplemento = MyBase.Columns("P3Suplemento")
            Me.columnP4Suplemento = MyBase.Columns("P4Suplemento")
            Me.columnP5Suplemento = MyBase.Columns("P5Suplemento")
            Me.columnImporteBase = MyBase.Columns("ImporteBase")
            Me.columnImporteAdicional = MyBase.Columns("ImporteAdicional")
            Me.columnP1Tratamientos = MyBase.Columns("P1Tratamientos")
            Me.columnP2Tratamientos = MyBase.Columns("P2Tratamientos")
            Me.columnP3Tratamientos = MyBase.Columns("P3Tratamientos")
            Me.columnP4Tratamientos = MyBase.Columns("P4Tratamientos")
            Me.columnP5Tratamientos = MyBase.Columns("P5Tratamientos")
            Me.columnP1PerTyC = MyBase.Columns("P1PerTyC")
            Me.columnP2PerTyC = MyBase.Columns("P2PerTyC")
            Me.columnP3PerTyC = MyBase.Columns("P3PerTyC")
            Me.columnP4PerTyC = MyBase.Columns("P4PerTyC")
            Me.columnP5PerTyC = MyBase.Columns("P5PerTyC")
            Me.columnTodosSegunSeleccion = MyBase.Columns("TodosSegunSeleccion")
        End Sub
        
    End Class
    
End Class
