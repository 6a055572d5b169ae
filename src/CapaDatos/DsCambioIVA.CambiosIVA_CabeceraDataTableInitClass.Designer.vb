Option Strict Off
Option Explicit On

Partial Public Class DsCambioIVA
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CambiosIVA_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of CambiosIVA_CabeceraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnFechaModificacion = New Global.System.Data.DataColumn("FechaModificacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaModificacion)
            Me.columnP1 = New Global.System.Data.DataColumn("P1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1)
            Me.columnP2 = New Global.System.Data.DataColumn("P2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2)
            Me.columnP3 = New Global.System.Data.DataColumn("P3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3)
            Me.columnP4 = New Global.System.Data.DataColumn("P4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4)
            Me.columnP5 = New Global.System.Data.DataColumn("P5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5)
            Me.columnP1P2 = New Global.System.Data.DataColumn("P1P2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P2)
            Me.columnP1P3 = New Global.System.Data.DataColumn("P1P3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P3)
            Me.columnP1P4 = New Global.System.Data.DataColumn("P1P4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P4)
            Me.columnP1P5 = New Global.System.Data.DataColumn("P1P5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P5)
            Me.columnP1P6 = New Global.System.Data.DataColumn("P1P6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P6)
            Me.columnP1P7 = New Global.System.Data.DataColumn("P1P7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P7)
            Me.columnP1P8 = New Global.System.Data.DataColumn("P1P8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P8)
            Me.columnP1P9 = New Global.System.Data.DataColumn("P1P9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P9)
            Me.columnP2P2 = New Global.System.Data.DataColumn("P2P2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P2)
            Me.columnP2P3 = New Global.System.Data.DataColumn("P2P3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P3)
            Me.columnP2P4 = New Global.System.Data.DataColumn("P2P4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P4)
            Me.columnP2P5 = New Global.System.Data.DataColumn("P2P5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P5)
            Me.columnP2P6 = New Global.System.Data.DataColumn("P2P6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P6)
            Me.columnP2P7 = New Global.System.Data.DataColumn("P2P7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P7)
            Me.columnP2P8 = New Global.System.Data.DataColumn("P2P8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P8)
            Me.columnP2P9 = New Global.System.Data.DataColumn("P2P9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P9)
            Me.columnP3P2 = New Global.System.Data.DataColumn("P3P2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P2)
            Me.columnP3P3 = New Global.System.Data.DataColumn("P3P3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P3)
            Me.columnP3P4 = New Global.System.Data.DataColumn("P3P4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P4)
            Me.columnP3P5 = New Global.System.Data.DataColumn("P3P5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P5)
            Me.columnP3P6 = New Global.System.Data.DataColumn("P3P6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P6)
            Me.columnP3P7 = New Global.System.Data.DataColumn("P3P7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P7)
            Me.columnP3P8 = New Global.System.Data.DataColumn("P3P8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P8)
            Me.columnP3P9 = New Global.System.Data.DataColumn("P3P9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P9)
            Me.columnP4P2 = New Global.System.Data.DataColumn("P4P2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P2)
            Me.columnP4P3 = New Global.System.Data.DataColumn("P4P3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P3)
            Me.columnP4P4 = New Global.System.Data.DataColumn("P4P4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P4)
            Me.columnP4P5 = New Global.System.Data.DataColumn("P4P5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P5)
            Me.columnP4P6 = New Global.System.Data.DataColumn("P4P6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P6)
            Me.columnP4P7 = New Global.System.Data.DataColumn("P4P7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P7)
            Me.columnP4P8 = New Global.System.Data.DataColumn("P4P8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P8)
            Me.columnP4P9 = New Global.System.Data.DataColumn("P4P9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P9)
            Me.columnP5P2 = New Global.System.Data.DataColumn("P5P2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P2)
            Me.columnP5P3 = New Global.System.Data.DataColumn("P5P3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P3)
            Me.columnP5P4 = New Global.System.Data.DataColumn("P5P4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P4)
            Me.columnP5P5 = New Global.System.Data.DataColumn("P5P5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P5)
            Me.columnP5P6 = New Global.System.Data.DataColumn("P5P6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P6)
            Me.columnP5P7 = New Global.System.Data.DataColumn("P5P7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P7)
            Me.columnP5P8 = New Global.System.Data.DataColumn("P5P8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P8)
            Me.columnP5P9 = New Global.System.Data.DataColumn("P5P9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P9)
            Me.columnPBC1 = New Global.System.Data.DataColumn("PBC1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBC1)
            Me.columnPBC2 = New Global.System.Data.DataColumn("PBC2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBC2)
            Me.columnPBC3 = New Global.System.Data.DataColumn("PBC3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBC3)
            Me.columnPBC4 = New Global.System.Data.DataColumn("PBC4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBC4)
            Me.columnPBC5 = New Global.System.Data.DataColumn("PBC5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBC5)
            Me.columnPAC1 = New Global.System.Data.DataColumn("PAC1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAC1)
            Me.columnPAC2 = New Global.System.Data.DataColumn("PAC2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAC2)
            Me.columnPAC3 = New Global.System.Data.DataColumn("PAC3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAC3)
            Me.columnPAC4 = New Global.System.Data.DataColumn("PAC4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAC4)
            Me.columnPAC5 = New Global.System.Data.DataColumn("PAC5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAC5)
            Me.columnP1Perf = New Global.System.Data.DataColumn("P1Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1Perf)
            Me.columnP2Perf = New Global.System.Data.DataColumn("P2Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2Perf)
            Me.columnP3Perf = New Global.System.Data.DataColumn("P3Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3Perf)
            Me.columnP4Perf = New Global.System.Data.DataColumn("P4Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4Perf)
            Me.columnP5Perf = New Global.System.Data.DataColumn("P5Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5Perf)
            Me.columnP1P2Perf = New Global.System.Data.DataColumn("P1P2Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P2Perf)
            Me.columnP1P3Perf = New Global.System.Data.DataColumn("P1P3Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P3Perf)
            Me.columnP1P4Perf = New Global.System.Data.DataColumn("P1P4Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P4Perf)
            Me.columnP1P5Perf = New Global.System.Data.DataColumn("P1P5Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P5Perf)
            Me.columnP1P6Perf = New Global.System.Data.DataColumn("P1P6Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P6Perf)
            Me.columnP1P7Perf = New Global.System.Data.DataColumn("P1P7Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P7Perf)
            Me.columnP1P8Perf = New Global.System.Data.DataColumn("P1P8Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P8Perf)
            Me.columnP1P9Perf = New Global.System.Data.DataColumn("P1P9Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1P9Perf)
            Me.columnP2P2Perf = New Global.System.Data.DataColumn("P2P2Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P2Perf)
            Me.columnP2P3Perf = New Global.System.Data.DataColumn("P2P3Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P3Perf)
            Me.columnP2P4Perf = New Global.System.Data.DataColumn("P2P4Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P4Perf)
            Me.columnP2P5Perf = New Global.System.Data.DataColumn("P2P5Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P5Perf)
            Me.columnP2P6Perf = New Global.System.Data.DataColumn("P2P6Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P6Perf)
            Me.columnP2P7Perf = New Global.System.Data.DataColumn("P2P7Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P7Perf)
            Me.columnP2P8Perf = New Global.System.Data.DataColumn("P2P8Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P8Perf)
            Me.columnP2P9Perf = New Global.System.Data.DataColumn("P2P9Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2P9Perf)
            Me.columnP3P2Perf = New Global.System.Data.DataColumn("P3P2Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P2Perf)
            Me.columnP3P3Perf = New Global.System.Data.DataColumn("P3P3Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P3Perf)
            Me.columnP3P4Perf = New Global.System.Data.DataColumn("P3P4Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P4Perf)
            Me.columnP3P5Perf = New Global.System.Data.DataColumn("P3P5Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P5Perf)
            Me.columnP3P6Perf = New Global.System.Data.DataColumn("P3P6Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P6Perf)
            Me.columnP3P7Perf = New Global.System.Data.DataColumn("P3P7Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P7Perf)
            Me.columnP3P8Perf = New Global.System.Data.DataColumn("P3P8Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P8Perf)
            Me.columnP3P9Perf = New Global.System.Data.DataColumn("P3P9Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3P9Perf)
            Me.columnP4P2Perf = New Global.System.Data.DataColumn("P4P2Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P2Perf)
            Me.columnP4P3Perf = New Global.System.Data.DataColumn("P4P3Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P3Perf)
            Me.columnP4P4Perf = New Global.System.Data.DataColumn("P4P4Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P4Perf)
            Me.columnP4P5Perf = New Global.System.Data.DataColumn("P4P5Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P5Perf)
            Me.columnP4P6Perf = New Global.System.Data.DataColumn("P4P6Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P6Perf)
            Me.columnP4P7Perf = New Global.System.Data.DataColumn("P4P7Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P7Perf)
            Me.columnP4P8Perf = New Global.System.Data.DataColumn("P4P8Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P8Perf)
            Me.columnP4P9Perf = New Global.System.Data.DataColumn("P4P9Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4P9Perf)
            Me.columnP5P2Perf = New Global.System.Data.DataColumn("P5P2Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P2Perf)
            Me.columnP5P3Perf = New Global.System.Data.DataColumn("P5P3Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P3Perf)
            Me.columnP5P4Perf = New Global.System.Data.DataColumn("P5P4Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P4Perf)
            Me.columnP5P5Perf = New Global.System.Data.DataColumn("P5P5Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P5Perf)
            Me.columnP5P6Perf = New Global.System.Data.DataColumn("P5P6Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P6Perf)
            Me.columnP5P7Perf = New Global.System.Data.DataColumn("P5P7Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P7Perf)
            Me.columnP5P8Perf = New Global.System.Data.DataColumn("P5P8Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P8Perf)
            Me.columnP5P9Perf = New Global.System.Data.DataColumn("P5P9Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5P9Perf)
            Me.columnPBC1Perf = New Global.System.Data.DataColumn("PBC1Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBC1Perf)
            Me.columnPBC2Perf = New Global.System.Data.DataColumn("PBC2Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBC2Perf)
            Me.columnPBC3Perf = New Global.System.Data.DataColumn("PBC3Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBC3Perf)
            Me.columnPBC4Perf = New Global.System.Data.DataColumn("PBC4Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBC4Perf)
            Me.columnPBC5Perf = New Global.System.Data.DataColumn("PBC5Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBC5Perf)
            Me.columnPAC1Perf = New Global.System.Data.DataColumn("PAC1Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAC1Perf)
            Me.columnPAC2Perf = New Global.System.Data.DataColumn("PAC2Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAC2Perf)
            Me.columnPAC3Perf = New Global.System.Data.DataColumn("PAC3Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAC3Perf)
            Me.columnPAC4Perf = New Global.System.Data.DataColumn("PAC4Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAC4Perf)
            Me.columnPAC5Perf = New Global.System.Data.DataColumn("PAC5Perf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAC5Perf)
            Me.columnP1Fast = New Global.System.Data.DataColumn("P1Fast", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1Fast)
            Me.columnP2Fast = New Global.System.Data.DataColumn("P2Fast", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2Fast)
            Me.columnP3Fast = New Global.System.Data.DataColumn("P3Fast", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3Fast)
            Me.columnP4Fast = New Global.System.Data.DataColumn("P4Fast", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4Fast)
            Me.columnP5Fast = New Global.System.Data.DataColumn("P5Fast", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5Fast)
            Me.columnModPrecioSalonesPLUS = New Global.System.Data.DataColumn("ModPrecioSalonesPLUS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModPrecioSalonesPLUS)
            Me.columnModPrecioSalonesPAX = New Global.System.Data.DataColumn("ModPrecioSalonesPAX", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModPrecioSalonesPAX)
            Me.columnModTarifas = New Global.System.Data.DataColumn("ModTarifas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModTarifas)
            Me.columnModPreciosPactadosClientes = New Global.System.Data.DataColumn("ModPreciosPactadosClientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModPreciosPactadosClientes)
            Me.columnNoModifPrecios = New Global.System.Data.DataColumn("NoModifPrecios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoModifPrecios)
            Me.columnActivar_Cambio_IVA = New Global.System.Data.DataColumn("Activar_Cambio_IVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Cambio_IVA)
            Me.columnTipoActualizacion = New Global.System.Data.DataColumn("TipoActualizacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoActualizacion)
            Me.columnAumentoGen = New Global.System.Data.DataColumn("AumentoGen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumentoGen)
            Me.columnRedondeoGen = New Global.System.Data.DataColumn("RedondeoGen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedondeoGen)
            Me.columnPorExceso = New Global.System.Data.DataColumn("PorExceso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorExceso)
            Me.columnP1Suplemento = New Global.System.Data.DataColumn("P1Suplemento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1Suplemento)
            Me.columnP2Suplemento = New Global.System.Data.DataColumn("P2Suplemento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2Suplemento)
            Me.columnP3Suplemento = New Global.System.Data.DataColumn("P3Suplemento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3Suplemento)
            Me.columnP4Suplemento = New Global.System.Data.DataColumn("P4Suplemento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4Suplemento)
            Me.columnP5Suplemento = New Global.System.Data.DataColumn("P5Suplemento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5Suplemento)
            Me.columnImporteBase = New Global.System.Data.DataColumn("ImporteBase", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteBase)
            Me.columnImporteAdicional = New Global.System.Data.DataColumn("ImporteAdicional", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteAdicional)
            Me.columnP1Tratamientos = New Global.System.Data.DataColumn("P1Tratamientos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1Tratamientos)
            Me.columnP2Tratamientos = New Global.System.Data.DataColumn("P2Tratamientos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2Tratamientos)
            Me.columnP3Tratamientos = New Global.System.Data.DataColumn("P3Tratamientos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3Tratamientos)
            Me.columnP4Tratamientos = New Global.System.Data.DataColumn("P4Tratamientos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4Tratamientos)
            Me.columnP5Tratamientos = New Global.System.Data.DataColumn("P5Tratamientos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5Tratamientos)
            Me.columnP1PerTyC = New Global.System.Data.DataColumn("P1PerTyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1PerTyC)
            Me.columnP2PerTyC = New Global.System.Data.DataColumn("P2PerTyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2PerTyC)
            Me.columnP3PerTyC = New Global.System.Data.DataColumn("P3PerTyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3PerTyC)
            Me.columnP4PerTyC = New Global.System.Data.DataColumn("P4PerTyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4PerTyC)
            Me.columnP5PerTyC = New Global.System.Data.DataColumn("P5PerTyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5PerTyC)
            Me.columnTodosSegunSeleccion = New Global.System.Data.DataColumn("TodosSegunSeleccion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodosSegunSeleccion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnFechaModificacion.AllowDBNull = false
            Me.columnP1.AllowDBNull = false
            Me.columnP2.AllowDBNull = false
            Me.columnP3.AllowDBNull = false
            Me.columnP4.AllowDBNull = false
            Me.columnP5.AllowDBNull = false
            Me.columnP1P2.AllowDBNull = false
            Me.columnP1P3.AllowDBNull = false
            Me.columnP1P4.AllowDBNull = false
            Me.columnP1P5.AllowDBNull = false
            Me.columnP1P6.AllowDBNull = false
            Me.columnP1P7.AllowDBNull = false
            Me.columnP1P8.AllowDBNull = false
            Me.columnP1P9.AllowDBNull = false
            Me.columnP2P2.AllowDBNull = false
            Me.columnP2P3.AllowDBNull = false
            Me.columnP2P4.AllowDBNull = false
            Me.columnP2P5.AllowDBNull = false
            Me.columnP2P6.AllowDBNull = false
            Me.columnP2P7.AllowDBNull = false
            Me.columnP2P8.AllowDBNull = false
            Me.columnP2P9.AllowDBNull = false
            Me.columnP3P2.AllowDBNull = false
            Me.columnP3P3.AllowDBNull = false
            Me.columnP3P4.AllowDBNull = false
            Me.columnP3P5.AllowDBNull = false
            Me.columnP3P6.AllowDBNull = false
            Me.columnP3P7.AllowDBNull = false
            Me.columnP3P8.AllowDBNull = false
            Me.columnP3P9.AllowDBNull = false
            Me.columnP4P2.AllowDBNull = false
            Me.columnP4P3.AllowDBNull = false
            Me.columnP4P4.AllowDBNull = false
            Me.columnP4P5.AllowDBNull = false
            Me.columnP4P6.AllowDBNull = false
            Me.columnP4P7.AllowDBNull = false
            Me.columnP4P8.AllowDBNull = false
            Me.columnP4P9.AllowDBNull = false
            Me.columnP5P2.AllowDBNull = false
            Me.columnP5P3.AllowDBNull = false
            Me.columnP5P4.AllowDBNull = false
            Me.columnP5P5.AllowDBNull = false
            Me.columnP5P6.AllowDBNull = false
            Me.columnP5P7.AllowDBNull = false
            Me.columnP5P8.AllowDBNull = false
            Me.columnP5P9.AllowDBNull = false
            Me.columnPBC1.AllowDBNull = false
            Me.columnPBC2.AllowDBNull = false
            Me.columnPBC3.AllowDBNull = false
            Me.columnPBC4.AllowDBNull = false
            Me.columnPBC5.AllowDBNull = false
            Me.columnPAC1.AllowDBNull = false
            Me.columnPAC2.AllowDBNull = false
            Me.columnPAC3.AllowDBNull = false
            Me.columnPAC4.AllowDBNull = false
            Me.columnPAC5.AllowDBNull = false
            Me.columnP1Perf.AllowDBNull = false
            Me.columnP2Perf.AllowDBNull = false
            Me.columnP3Perf.AllowDBNull = false
            Me.columnP4Perf.AllowDBNull = false
            Me.columnP5Perf.AllowDBNull = false
            Me.columnP1P2Perf.AllowDBNull = false
            Me.columnP1P3Perf.AllowDBNull = false
            Me.columnP1P4Perf.AllowDBNull = false
            Me.columnP1P5Perf.AllowDBNull = false
            Me.columnP1P6Perf.AllowDBNull = false
            Me.columnP1P7Perf.AllowDBNull = false
            Me.columnP1P8Perf.AllowDBNull = false
            Me.columnP1P9Perf.AllowDBNull = false
            Me.columnP2P2Perf.AllowDBNull = false
            Me.columnP2P3Perf.AllowDBNull = false
            Me.columnP2P4Perf.AllowDBNull = false
            Me.columnP2P5Perf.AllowDBNull = false
            Me.columnP2P6Perf.AllowDBNull = false
            Me.columnP2P7Perf.AllowDBNull = false
            Me.columnP2P8Perf.AllowDBNull = false
            Me.columnP2P9Perf.AllowDBNull = false
            Me.columnP3P2Perf.AllowDBNull = false
            Me.columnP3P3Perf.AllowDBNull = false
            Me.columnP3P4Perf.AllowDBNull = false
            Me.columnP3P5Perf.AllowDBNull = false
            Me.columnP3P6Perf.AllowDBNull = false
            Me.columnP3P7Perf.AllowDBNull = false
            Me.columnP3P8Perf.AllowDBNull = false
            Me.columnP3P9Perf.AllowDBNull = false
            Me.columnP4P2Perf.AllowDBNull = false
            Me.columnP4P3Perf.AllowDBNull = false
            Me.columnP4P4Perf.AllowDBNull = false
            Me.columnP4P5Perf.AllowDBNull = false
            Me.columnP4P6Perf.AllowDBNull = false
            Me.columnP4P7Perf.AllowDBNull = false
            Me.columnP4P8Perf.AllowDBNull = false
            Me.columnP4P9Perf.AllowDBNull = false
            Me.columnP5P2Perf.AllowDBNull = false
            Me.columnP5P3Perf.AllowDBNull = false
            Me.columnP5P4Perf.AllowDBNull = false
            Me.columnP5P5Perf.AllowDBNull = false
            Me.columnP5P6Perf.AllowDBNull = false
            Me.columnP5P7Perf.AllowDBNull = false
            Me.columnP5P8Perf.AllowDBNull = false
            Me.columnP5P9Perf.AllowDBNull = false
            Me.columnPBC1Perf.AllowDBNull = false
            Me.columnPBC2Perf.AllowDBNull = false
            Me.columnPBC3Perf.AllowDBNull = false
            Me.columnPBC4Perf.AllowDBNull = false
            Me.columnPBC5Perf.AllowDBNull = false
            Me.columnPAC1Perf.AllowDBNull = false
            Me.columnPAC2Perf.AllowDBNull = false
            Me.columnPAC3Perf.AllowDBNull = false
            Me.columnPAC4Perf.AllowDBNull = false
            Me.columnPAC5Perf.AllowDBNull = false
            Me.columnP1Fast.AllowDBNull = false
            Me.columnP2Fast.AllowDBNull = false
            Me.columnP3Fast.AllowDBNull = false
            Me.columnP4Fast.AllowDBNull = false
            Me.columnP5Fast.AllowDBNull = false
            Me.columnModPrecioSalonesPLUS.AllowDBNull = false
            Me.columnModPrecioSalonesPAX.AllowDBNull = false
            Me.columnModTarifas.AllowDBNull = false
            Me.columnModPreciosPactadosClientes.AllowDBNull = false
            Me.columnNoModifPrecios.AllowDBNull = false
            Me.columnActivar_Cambio_IVA.AllowDBNull = false
            Me.columnTipoActualizacion.AllowDBNull = false
            Me.columnAumentoGen.AllowDBNull = false
            Me.columnRedondeoGen.AllowDBNull = false
            Me.columnPorExceso.AllowDBNull = false
            Me.columnP1Suplemento.AllowDBNull = false
            Me.columnP2Suplemento.AllowDBNull = false
            Me.columnP3Suplemento.AllowDBNull = false
            Me.columnP4Suplemento.AllowDBNull = false
            Me.columnP5Suplemento.AllowDBNull = false
            Me.columnImporteBase.AllowDBNull = false
            Me.columnImporteAdicional.AllowDBNull = false
            Me.columnP1Tratamientos.AllowDBNull = false
            Me.columnP1Tratamientos.DefaultValue = CType(false,Boolean)
            Me.columnP2Tratamientos.AllowDBNull = false
            Me.columnP2Tratamientos.DefaultValue = CType(false,Boolean)
            Me.columnP3Tratamientos.AllowDBNull = false
            Me.columnP3Tratamientos.DefaultValue = CType(false,Boolean)
            Me.columnP4Tratamientos.AllowDBNull = false
            Me.columnP4Tratamientos.DefaultValue = CType(false,Boolean)
            Me.columnP5Tratamientos.AllowDBNull = false
            Me.columnP5Tratamientos.DefaultValue = CType(false,Boolean)
            Me.columnP1PerTyC.AllowDBNull = false
            Me.columnP1PerTyC.DefaultValue = CType(false,Boolean)
            Me.columnP2PerTyC.AllowDBNull = false
            Me.columnP2PerTyC.DefaultValue = CType(false,Boolean)
            Me.columnP3PerTyC.AllowDBNull = false
            Me.columnP3PerTyC.DefaultValue = CType(false,Boolean)
            Me.columnP4PerTyC.AllowDBNull = false
            Me.columnP4PerTyC.DefaultValue = CType(false,Boolean)
            Me.columnP5PerTyC.AllowDBNull = false
            Me.columnP5PerTyC.DefaultValue = CType(false,Boolean)
        End Sub
        
    End Class
    
End Class
