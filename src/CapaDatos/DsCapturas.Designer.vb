Option Strict Off
Option Explicit On

Partial Public Class DsCapturas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DtCapturadoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCapturadoresRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFichero1 = New Global.System.Data.DataColumn("Fichero1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero1)
            Me.columnPosicion1 = New Global.System.Data.DataColumn("Posicion1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion1)
            Me.columnIniA1 = New Global.System.Data.DataColumn("IniA1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniA1)
            Me.columnFinA1 = New Global.System.Data.DataColumn("FinA1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinA1)
            Me.columnIniB1 = New Global.System.Data.DataColumn("IniB1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniB1)
            Me.columnFinB1 = New Global.System.Data.DataColumn("FinB1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinB1)
            Me.columnIniC1 = New Global.System.Data.DataColumn("IniC1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniC1)
            Me.columnFinC1 = New Global.System.Data.DataColumn("FinC1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinC1)
            Me.columnSeparadores = New Global.System.Data.DataColumn("Separadores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparadores)
            Me.columnSeparador = New Global.System.Data.DataColumn("Separador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparador)
            Me.columnCampoA1 = New Global.System.Data.DataColumn("CampoA1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoA1)
            Me.columnCampoB1 = New Global.System.Data.DataColumn("CampoB1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoB1)
            Me.columnCampoC1 = New Global.System.Data.DataColumn("CampoC1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoC1)
            Me.columnRegistros = New Global.System.Data.DataColumn("Registros", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistros)
            Me.columnNLineasBloque = New Global.System.Data.DataColumn("NLineasBloque", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLineasBloque)
            Me.columnLineaA1 = New Global.System.Data.DataColumn("LineaA1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaA1)
            Me.columnLineaB1 = New Global.System.Data.DataColumn("LineaB1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaB1)
            Me.columnLineaC1 = New Global.System.Data.DataColumn("LineaC1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaC1)
            Me.columnAccion1 = New Global.System.Data.DataColumn("Accion1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccion1)
            Me.columnRapport1 = New Global.System.Data.DataColumn("Rapport1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport1)
            Me.columnFicheroRapport = New Global.System.Data.DataColumn("FicheroRapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport)
            Me.columnFichero2 = New Global.System.Data.DataColumn("Fichero2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero2)
            Me.columnPosicion2 = New Global.System.Data.DataColumn("Posicion2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion2)
            Me.columnIniA2 = New Global.System.Data.DataColumn("IniA2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniA2)
            Me.columnFinA2 = New Global.System.Data.DataColumn("FinA2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinA2)
            Me.columnIniB2 = New Global.System.Data.DataColumn("IniB2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniB2)
            Me.columnFinB2 = New Global.System.Data.DataColumn("FinB2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinB2)
            Me.columnIniC2 = New Global.System.Data.DataColumn("IniC2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniC2)
            Me.columnFinC2 = New Global.System.Data.DataColumn("FinC2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinC2)
            Me.columnSeparadores2 = New Global.System.Data.DataColumn("Separadores2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparadores2)
            Me.columnSeparador2 = New Global.System.Data.DataColumn("Separador2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparador2)
            Me.columnCampoA2 = New Global.System.Data.DataColumn("CampoA2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoA2)
            Me.columnCampoB2 = New Global.System.Data.DataColumn("CampoB2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoB2)
            Me.columnCampoC2 = New Global.System.Data.DataColumn("CampoC2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoC2)
            Me.columnRegistros2 = New Global.System.Data.DataColumn("Registros2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistros2)
            Me.columnNLineasBloque2 = New Global.System.Data.DataColumn("NLineasBloque2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLineasBloque2)
            Me.columnLineaA2 = New Global.System.Data.DataColumn("LineaA2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaA2)
            Me.columnLineaB2 = New Global.System.Data.DataColumn("LineaB2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaB2)
            Me.columnLineaC2 = New Global.System.Data.DataColumn("LineaC2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaC2)
            Me.columnAccion2 = New Global.System.Data.DataColumn("Accion2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccion2)
            Me.columnRapport2 = New Global.System.Data.DataColumn("Rapport2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport2)
            Me.columnFicheroRapport2 = New Global.System.Data.DataColumn("FicheroRapport2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport2)
            Me.columnFichero3 = New Global.System.Data.DataColumn("Fichero3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero3)
            Me.columnPosicion3 = New Global.System.Data.DataColumn("Posicion3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion3)
            Me.columnIniA3 = New Global.System.Data.DataColumn("IniA3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniA3)
            Me.columnFinA3 = New Global.System.Data.DataColumn("FinA3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinA3)
            Me.columnIniB3 = New Global.System.Data.DataColumn("IniB3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniB3)
            Me.columnFinB3 = New Global.System.Data.DataColumn("FinB3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinB3)
            Me.columnIniC3 = New Global.System.Data.DataColumn("IniC3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniC3)
            Me.columnFinC3 = New Global.System.Data.DataColumn("FinC3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinC3)
            Me.columnSeparadores3 = New Global.System.Data.DataColumn("Separadores3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparadores3)
            Me.columnSeparador3 = New Global.System.Data.DataColumn("Separador3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparador3)
            Me.columnCampoA3 = New Global.System.Data.DataColumn("CampoA3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoA3)
            Me.columnCampoB3 = New Global.System.Data.DataColumn("CampoB3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoB3)
            Me.columnCampoC3 = New Global.System.Data.DataColumn("CampoC3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoC3)
            Me.columnRegistros3 = New Global.System.Data.DataColumn("Registros3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistros3)
            Me.columnNLineasBloque3 = New Global.System.Data.DataColumn("NLineasBloque3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLineasBloque3)
            Me.columnLineaA3 = New Global.System.Data.DataColumn("LineaA3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaA3)
            Me.columnLineaB3 = New Global.System.Data.DataColumn("LineaB3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaB3)
            Me.columnLineaC3 = New Global.System.Data.DataColumn("LineaC3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaC3)
            Me.columnAccion3 = New Global.System.Data.DataColumn("Accion3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccion3)
            Me.columnRapport3 = New Global.System.Data.DataColumn("Rapport3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport3)
            Me.columnFicheroRapport3 = New Global.System.Data.DataColumn("FicheroRapport3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport3)
            Me.columnFichero4 = New Global.System.Data.DataColumn("Fichero4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero4)
            Me.columnPosicion4 = New Global.System.Data.DataColumn("Posicion4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion4)
            Me.columnIniA4 = New Global.System.Data.DataColumn("IniA4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniA4)
            Me.columnFinA4 = New Global.System.Data.DataColumn("FinA4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinA4)
            Me.columnIniB4 = New Global.System.Data.DataColumn("IniB4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniB4)
            Me.columnFinB4 = New Global.System.Data.DataColumn("FinB4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinB4)
            Me.columnIniC4 = New Global.System.Data.DataColumn("IniC4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniC4)
            Me.columnFinC4 = New Global.System.Data.DataColumn("FinC4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinC4)
            Me.columnSeparadores4 = New Global.System.Data.DataColumn("Separadores4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparadores4)
            Me.columnSeparador4 = New Global.System.Data.DataColumn("Separador4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparador4)
            Me.columnCampoA4 = New Global.System.Data.DataColumn("CampoA4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoA4)
            Me.columnCampoB4 = New Global.System.Data.DataColumn("CampoB4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoB4)
            Me.columnCampoC4 = New Global.System.Data.DataColumn("CampoC4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoC4)
            Me.columnRegistros4 = New Global.System.Data.DataColumn("Registros4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistros4)
            Me.columnNLineasBloque4 = New Global.System.Data.DataColumn("NLineasBloque4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLineasBloque4)
            Me.columnLineaA4 = New Global.System.Data.DataColumn("LineaA4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaA4)
            Me.columnLineaB4 = New Global.System.Data.DataColumn("LineaB4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaB4)
            Me.columnLineaC4 = New Global.System.Data.DataColumn("LineaC4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaC4)
            Me.columnAccion4 = New Global.System.Data.DataColumn("Accion4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccion4)
            Me.columnRapport4 = New Global.System.Data.DataColumn("Rapport4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport4)
            Me.columnFicheroRapport4 = New Global.System.Data.DataColumn("FicheroRapport4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport4)
            Me.columnFichero5 = New Global.System.Data.DataColumn("Fichero5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero5)
            Me.columnPosicion5 = New Global.System.Data.DataColumn("Posicion5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion5)
            Me.columnIniA5 = New Global.System.Data.DataColumn("IniA5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniA5)
            Me.columnFinA5 = New Global.System.Data.DataColumn("FinA5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinA5)
            Me.columnIniB5 = New Global.System.Data.DataColumn("IniB5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniB5)
            Me.columnFinB5 = New Global.System.Data.DataColumn("FinB5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinB5)
            Me.columnIniC5 = New Global.System.Data.DataColumn("IniC5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniC5)
            Me.columnFinC5 = New Global.System.Data.DataColumn("FinC5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinC5)
            Me.columnSeparadores5 = New Global.System.Data.DataColumn("Separadores5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparadores5)
            Me.columnSeparador5 = New Global.System.Data.DataColumn("Separador5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparador5)
            Me.columnCampoA5 = New Global.System.Data.DataColumn("CampoA5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoA5)
            Me.columnCampoB5 = New Global.System.Data.DataColumn("CampoB5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoB5)
            Me.columnCampoC5 = New Global.System.Data.DataColumn("CampoC5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoC5)
            Me.columnRegistros5 = New Global.System.Data.DataColumn("Registros5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistros5)
            Me.columnNLineasBloque5 = New Global.System.Data.DataColumn("NLineasBloque5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLineasBloque5)
            Me.columnLineaA5 = New Global.System.Data.DataColumn("LineaA5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaA5)
            Me.columnLineaB5 = New Global.System.Data.DataColumn("LineaB5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaB5)
            Me.columnLineaC5 = New Global.System.Data.DataColumn("LineaC5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaC5)
            Me.columnAccion5 = New Global.System.Data.DataColumn("Accion5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccion5)
            Me.columnRapport5 = New Global.System.Data.DataColumn("Rapport5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport5)
            Me.columnFicheroRapport5 = New Global.System.Data.DataColumn("FicheroRapport5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport5)
            Me.columnFichero6 = New Global.System.Data.DataColumn("Fichero6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero6)
            Me.columnPosicion6 = New Global.System.Data.DataColumn("Posicion6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion6)
            Me.columnIniA6 = New Global.System.Data.DataColumn("IniA6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniA6)
            Me.columnFinA6 = New Global.System.Data.DataColumn("FinA6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinA6)
            Me.columnIniB6 = New Global.System.Data.DataColumn("IniB6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniB6)
            Me.columnFinB6 = New Global.System.Data.DataColumn("FinB6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinB6)
            Me.columnIniC6 = New Global.System.Data.DataColumn("IniC6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniC6)
            Me.columnFinC6 = New Global.System.Data.DataColumn("FinC6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinC6)
            Me.columnSeparadores6 = New Global.System.Data.DataColumn("Separadores6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparadores6)
            Me.columnSeparador6 = New Global.System.Data.DataColumn("Separador6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparador6)
            Me.columnCampoA6 = New Global.System.Data.DataColumn("CampoA6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoA6)
            Me.columnCampoB6 = New Global.System.Data.DataColumn("CampoB6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoB6)
            Me.columnCampoC6 = New Global.System.Data.DataColumn("CampoC6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoC6)
            Me.columnRegistros6 = New Global.System.Data.DataColumn("Registros6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistros6)
            Me.columnNLineasBloque6 = New Global.System.Data.DataColumn("NLineasBloque6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLineasBloque6)
            Me.columnLineaA6 = New Global.System.Data.DataColumn("LineaA6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaA6)
            Me.columnLineaB6 = New Global.System.Data.DataColumn("LineaB6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaB6)
            Me.columnLineaC6 = New Global.System.Data.DataColumn("LineaC6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaC6)
            Me.columnAccion6 = New Global.System.Data.DataColumn("Accion6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccion6)
            Me.columnRapport6 = New Global.System.Data.DataColumn("Rapport6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport6)
            Me.columnFicheroRapport6 = New Global.System.Data.DataColumn("FicheroRapport6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport6)
            Me.columnFichero7 = New Global.System.Data.DataColumn("Fichero7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero7)
            Me.columnPosicion7 = New Global.System.Data.DataColumn("Posicion7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion7)
            Me.columnIniA7 = New Global.System.Data.DataColumn("IniA7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniA7)
            Me.columnFinA7 = New Global.System.Data.DataColumn("FinA7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinA7)
            Me.columnIniB7 = New Global.System.Data.DataColumn("IniB7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniB7)
            Me.columnFinB7 = New Global.System.Data.DataColumn("FinB7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinB7)
            Me.columnIniC7 = New Global.System.Data.DataColumn("IniC7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniC7)
            Me.columnFinC7 = New Global.System.Data.DataColumn("FinC7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinC7)
            Me.columnSeparadores7 = New Global.System.Data.DataColumn("Separadores7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparadores7)
            Me.columnSeparador7 = New Global.System.Data.DataColumn("Separador7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparador7)
            Me.columnCampoA7 = New Global.System.Data.DataColumn("CampoA7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoA7)
            Me.columnCampoB7 = New Global.System.Data.DataColumn("CampoB7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoB7)
            Me.columnCampoC7 = New Global.System.Data.DataColumn("CampoC7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoC7)
            Me.columnRegistros7 = New Global.System.Data.DataColumn("Registros7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistros7)
            Me.columnNLineasBloque7 = New Global.System.Data.DataColumn("NLineasBloque7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLineasBloque7)
            Me.columnLineaA7 = New Global.System.Data.DataColumn("LineaA7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaA7)
            Me.columnLineaB7 = New Global.System.Data.DataColumn("LineaB7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaB7)
            Me.columnLineaC7 = New Global.System.Data.DataColumn("LineaC7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaC7)
            Me.columnAccion7 = New Global.System.Data.DataColumn("Accion7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccion7)
            Me.columnRapport7 = New Global.System.Data.DataColumn("Rapport7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport7)
            Me.columnFicheroRapport7 = New Global.System.Data.DataColumn("FicheroRapport7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport7)
            Me.columnFichero8 = New Global.System.Data.DataColumn("Fichero8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero8)
            Me.columnPosicion8 = New Global.System.Data.DataColumn("Posicion8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion8)
            Me.columnIniA8 = New Global.System.Data.DataColumn("IniA8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniA8)
            Me.columnFinA8 = New Global.System.Data.DataColumn("FinA8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinA8)
            Me.columnIniB8 = New Global.System.Data.DataColumn("IniB8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniB8)
            Me.columnFinB8 = New Global.System.Data.DataColumn("FinB8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinB8)
            Me.columnIniC8 = New Global.System.Data.DataColumn("IniC8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniC8)
            Me.columnFinC8 = New Global.System.Data.DataColumn("FinC8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinC8)
            Me.columnSeparadores8 = New Global.System.Data.DataColumn("Separadores8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparadores8)
            Me.columnSeparador8 = New Global.System.Data.DataColumn("Separador8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparador8)
            Me.columnCampoA8 = New Global.System.Data.DataColumn("CampoA8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoA8)
            Me.columnCampoB8 = New Global.System.Data.DataColumn("CampoB8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoB8)
            Me.columnCampoC8 = New Global.System.Data.DataColumn("CampoC8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoC8)
            Me.columnRegistros8 = New Global.System.Data.DataColumn("Registros8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistros8)
            Me.columnNLineasBloque8 = New Global.System.Data.DataColumn("NLineasBloque8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLineasBloque8)
            Me.columnLineaA8 = New Global.System.Data.DataColumn("LineaA8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaA8)
            Me.columnLineaB8 = New Global.System.Data.DataColumn("LineaB8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaB8)
            Me.columnLineaC8 = New Global.System.Data.DataColumn("LineaC8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaC8)
            Me.columnAccion8 = New Global.System.Data.DataColumn("Accion8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccion8)
            Me.columnRapport8 = New Global.System.Data.DataColumn("Rapport8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport8)
            Me.columnFicheroRapport8 = New Global.System.Data.DataColumn("FicheroRapport8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport8)
            Me.columnFichero9 = New Global.System.Data.DataColumn("Fichero9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero9)
            Me.columnPosicion9 = New Global.System.Data.DataColumn("Posicion9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion9)
            Me.columnIniA9 = New Global.System.Data.DataColumn("IniA9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniA9)
            Me.columnFinA9 = New Global.System.Data.DataColumn("FinA9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinA9)
            Me.columnIniB9 = New Global.System.Data.DataColumn("IniB9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniB9)
            Me.columnFinB9 = New Global.System.Data.DataColumn("FinB9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinB9)
            Me.columnIniC9 = New Global.System.Data.DataColumn("IniC9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniC9)
            Me.columnFinC9 = New Global.System.Data.DataColumn("FinC9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinC9)
            Me.columnSeparadores9 = New Global.System.Data.DataColumn("Separadores9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparadores9)
            Me.columnSeparador9 = New Global.System.Data.DataColumn("Separador9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparador9)
            Me.columnCampoA9 = New Global.System.Data.DataColumn("CampoA9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoA9)
            Me.columnCampoB9 = New Global.System.Data.DataColumn("CampoB9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoB9)
            Me.columnCampoC9 = New Global.System.Data.DataColumn("CampoC9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampoC9)
            Me.columnRegistros9 = New Global.System.Data.DataColumn("Registros9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistros9)
            Me.columnNLineasBloque9 = New Global.System.Data.DataColumn("NLineasBloque9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLineasBloque9)
            Me.columnLineaA9 = New Global.System.Data.DataColumn("LineaA9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaA9)
            Me.columnLineaB9 = New Global.System.Data.DataColumn("LineaB9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaB9)
            Me.columnLineaC9 = New Global.System.Data.DataColumn("LineaC9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaC9)
            Me.columnAccion9 = New Global.System.Data.DataColumn("Accion9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccion9)
            Me.columnRapport9 = New Global.System.Data.DataColumn("Rapport9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport9)
            Me.columnFicheroRapport9 = New Global.System.Data.DataColumn("FicheroRapport9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport9)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DtCapturadoresKey1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnFichero1.AllowDBNull = false
            Me.columnFichero1.DefaultValue = CType("",String)
            Me.columnPosicion1.AllowDBNull = false
            Me.columnPosicion1.DefaultValue = CType(false,Boolean)
            Me.columnIniA1.AllowDBNull = false
            Me.columnIniA1.DefaultValue = CType(0,Integer)
            Me.columnFinA1.AllowDBNull = false
            Me.columnFinA1.DefaultValue = CType(0,Integer)
            Me.columnIniB1.AllowDBNull = false
            Me.columnIniB1.DefaultValue = CType(0,Integer)
            Me.columnFinB1.AllowDBNull = false
            Me.columnFinB1.DefaultValue = CType(0,Integer)
            Me.columnIniC1.AllowDBNull = false
            Me.columnIniC1.DefaultValue = CType(0,Integer)
            Me.columnFinC1.AllowDBNull = false
            Me.columnFinC1.DefaultValue = CType(0,Integer)
            Me.columnSeparadores.AllowDBNull = false
            Me.columnSeparadores.DefaultValue = CType(false,Boolean)
            Me.columnSeparador.AllowDBNull = false
            Me.columnSeparador.DefaultValue = CType("",String)
            Me.columnCampoA1.AllowDBNull = false
            Me.columnCampoA1.DefaultValue = CType(0,Integer)
            Me.columnCampoB1.AllowDBNull = false
            Me.columnCampoB1.DefaultValue = CType(0,Integer)
            Me.columnCampoC1.AllowDBNull = false
            Me.columnCampoC1.DefaultValue = CType(0,Integer)
            Me.columnRegistros.AllowDBNull = false
            Me.columnRegistros.DefaultValue = CType(false,Boolean)
            Me.columnNLineasBloque.AllowDBNull = false
            Me.columnNLineasBloque.DefaultValue = CType(0,Integer)
            Me.columnLineaA1.AllowDBNull = false
            Me.columnLineaA1.DefaultValue = CType(0,Integer)
            Me.columnLineaB1.AllowDBNull = false
            Me.columnLineaB1.DefaultValue = CType(0,Integer)
            Me.columnLineaC1.AllowDBNull = false
            Me.columnLineaC1.DefaultValue = CType(0,Integer)
            Me.columnAccion1.AllowDBNull = false
            Me.columnAccion1.DefaultValue = CType(1,Integer)
            Me.columnRapport1.AllowDBNull = false
            Me.columnRapport1.DefaultValue = CType(false,Boolean)
            Me.columnFicheroRapport.AllowDBNull = false
            Me.columnFicheroRapport.DefaultValue = CType("",String)
            Me.columnFichero2.AllowDBNull = false
            Me.columnFichero2.DefaultValue = CType("",String)
            Me.columnPosicion2.AllowDBNull = false
            Me.columnPosicion2.DefaultValue = CType(false,Boolean)
            Me.columnIniA2.AllowDBNull = false
            Me.columnIniA2.DefaultValue = CType(0,Integer)
            Me.columnFinA2.AllowDBNull = false
            Me.columnFinA2.DefaultValue = CType(0,Integer)
            Me.columnIniB2.AllowDBNull = false
            Me.columnIniB2.DefaultValue = CType(0,Integer)
            Me.columnFinB2.AllowDBNull = false
            Me.columnFinB2.DefaultValue = CType(0,Integer)
            Me.columnIniC2.AllowDBNull = false
            Me.columnIniC2.DefaultValue = CType(0,Integer)
            Me.columnFinC2.AllowDBNull = false
            Me.columnFinC2.DefaultValue = CType(0,Integer)
            Me.columnSeparadores2.AllowDBNull = false
            Me.columnSeparadores2.DefaultValue = CType(false,Boolean)
            Me.columnSeparador2.AllowDBNull = false
            Me.columnSeparador2.DefaultValue = CType("",String)
            Me.columnCampoA2.AllowDBNull = false
            Me.columnCampoA2.DefaultValue = CType(0,Integer)
            Me.columnCampoB2.AllowDBNull = false
            Me.columnCampoB2.DefaultValue = CType(0,Integer)
            Me.columnCampoC2.AllowDBNull = false
            Me.columnCampoC2.DefaultValue = CType(0,Integer)
            Me.columnRegistros2.AllowDBNull = false
            Me.columnRegistros2.DefaultValue = CType(false,Boolean)
            Me.columnNLineasBloque2.AllowDBNull = false
            Me.columnNLineasBloque2.DefaultValue = CType(0,Integer)
            Me.columnLineaA2.AllowDBNull = false
            Me.columnLineaA2.DefaultValue = CType(0,Integer)
            Me.columnLineaB2.AllowDBNull = false
            Me.columnLineaB2.DefaultValue = CType(0,Integer)
            Me.columnLineaC2.AllowDBNull = false
            Me.columnLineaC2.DefaultValue = CType(0,Integer)
            Me.columnAccion2.AllowDBNull = false
            Me.columnAccion2.DefaultValue = CType(1,Integer)
            Me.columnRapport2.AllowDBNull = false
            Me.columnRapport2.DefaultValue = CType(false,Boolean)
            Me.columnFicheroRapport2.AllowDBNull = false
            Me.columnFicheroRapport2.DefaultValue = CType("",String)
            Me.columnFichero3.AllowDBNull = false
            Me.columnFichero3.DefaultValue = CType("",String)
            Me.columnPosicion3.AllowDBNull = false
            Me.columnPosicion3.DefaultValue = CType(false,Boolean)
            Me.columnIniA3.AllowDBNull = false
            Me.columnIniA3.DefaultValue = CType(0,Integer)
            Me.columnFinA3.AllowDBNull = false
            Me.columnFinA3.DefaultValue = CType(0,Integer)
            Me.columnIniB3.AllowDBNull = false
            Me.columnIniB3.DefaultValue = CType(0,Integer)
            Me.columnFinB3.AllowDBNull = false
            Me.columnFinB3.DefaultValue = CType(0,Integer)
            Me.columnIniC3.AllowDBNull = false
            Me.columnIniC3.DefaultValue = CType(0,Integer)
            Me.columnFinC3.AllowDBNull = false
            Me.columnFinC3.DefaultValue = CType(0,Integer)
            Me.columnSeparadores3.AllowDBNull = false
            Me.columnSeparadores3.DefaultValue = CType(false,Boolean)
            Me.columnSeparador3.AllowDBNull = false
            Me.columnSeparador3.DefaultValue = CType("",String)
            Me.columnCampoA3.AllowDBNull = false
            Me.columnCampoA3.DefaultValue = CType(0,Integer)
            Me.columnCampoB3.AllowDBNull = false
            Me.columnCampoB3.DefaultValue = CType(0,Integer)
            Me.columnCampoC3.AllowDBNull = false
            Me.columnCampoC3.DefaultValue = CType(0,Integer)
            Me.columnRegistros3.AllowDBNull = false
            Me.columnRegistros3.DefaultValue = CType(false,Boolean)
            Me.columnNLineasBloque3.AllowDBNull = false
            Me.columnNLineasBloque3.DefaultValue = CType(0,Integer)
            Me.columnLineaA3.AllowDBNull = false
            Me.columnLineaA3.DefaultValue = CType(0,Integer)
            Me.columnLineaB3.AllowDBNull = false
            Me.columnLineaB3.DefaultValue = CType(0,Integer)
            Me.columnLineaC3.AllowDBNull = false
            Me.columnLineaC3.DefaultValue = CType(0,Integer)
            Me.columnAccion3.AllowDBNull = false
            Me.columnAccion3.DefaultValue = CType(1,Integer)
            Me.columnRapport3.AllowDBNull = false
            Me.columnRapport3.DefaultValue = CType(false,Boolean)
            Me.columnFicheroRapport3.AllowDBNull = false
            Me.columnFicheroRapport3.DefaultValue = CType("",String)
            Me.columnFichero4.AllowDBNull = false
            Me.columnFichero4.DefaultValue = CType("",String)
            Me.columnPosicion4.AllowDBNull = false
            Me.columnPosicion4.DefaultValue = CType(false,Boolean)
            Me.columnIniA4.AllowDBNull = false
            Me.columnIniA4.DefaultValue = CType(0,Integer)
            Me.columnFinA4.AllowDBNull = false
            Me.columnFinA4.DefaultValue = CType(0,Integer)
            Me.columnIniB4.AllowDBNull = false
            Me.columnIniB4.DefaultValue = CType(0,Integer)
            Me.columnFinB4.AllowDBNull = false
            Me.columnFinB4.DefaultValue = CType(0,Integer)
            Me.columnIniC4.AllowDBNull = false
            Me.columnIniC4.DefaultValue = CType(0,Integer)
            Me.columnFinC4.AllowDBNull = false
            Me.columnFinC4.DefaultValue = CType(0,Integer)
            Me.columnSeparadores4.AllowDBNull = false
            Me.columnSeparadores4.DefaultValue = CType(false,Boolean)
            Me.columnSeparador4.AllowDBNull = false
            Me.columnSeparador4.DefaultValue = CType("",String)
            Me.columnCampoA4.AllowDBNull = false
            Me.columnCampoA4.DefaultValue = CType(0,Integer)
            Me.columnCampoB4.AllowDBNull = false
            Me.columnCampoB4.DefaultValue = CType(0,Integer)
            Me.columnCampoC4.AllowDBNull = false
            Me.columnCampoC4.DefaultValue = CType(0,Integer)
            Me.columnRegistros4.AllowDBNull = false
            Me.columnRegistros4.DefaultValue = CType(false,Boolean)
            Me.columnNLineasBloque4.AllowDBNull = false
            Me.columnNLineasBloque4.DefaultValue = CType(0,Integer)
            Me.columnLineaA4.AllowDBNull = false
            Me.columnLineaA4.DefaultValue = CType(0,Integer)
            Me.columnLineaB4.AllowDBNull = false
            Me.columnLineaB4.DefaultValue = CType(0,Integer)
            Me.columnLineaC4.AllowDBNull = false
            Me.columnLineaC4.DefaultValue = CType(0,Integer)
            Me.columnAccion4.AllowDBNull = false
            Me.columnAccion4.DefaultValue = CType(1,Integer)
            Me.columnRapport4.AllowDBNull = false
            Me.columnRapport4.DefaultValue = CType(false,Boolean)
            Me.columnFicheroRapport4.AllowDBNull = false
            Me.columnFicheroRapport4.DefaultValue = CType("",String)
            Me.columnFichero5.AllowDBNull = false
            Me.columnFichero5.DefaultValue = CType("",String)
            Me.columnPosicion5.AllowDBNull = false
            Me.columnPosicion5.DefaultValue = CType(false,Boolean)
            Me.columnIniA5.AllowDBNull = false
            Me.columnIniA5.DefaultValue = CType(0,Integer)
            Me.columnFinA5.AllowDBNull = false
            Me.columnFinA5.DefaultValue = CType(0,Integer)
            Me.columnIniB5.AllowDBNull = false
            Me.columnIniB5.DefaultValue = CType(0,Integer)
            Me.columnFinB5.AllowDBNull = false
            Me.columnFinB5.DefaultValue = CType(0,Integer)
            Me.columnIniC5.AllowDBNull = false
            Me.columnIniC5.DefaultValue = CType(0,Integer)
            Me.columnFinC5.AllowDBNull = false
            Me.columnFinC5.DefaultValue = CType(0,Integer)
            Me.columnSeparadores5.AllowDBNull = false
            Me.columnSeparadores5.DefaultValue = CType(false,Boolean)
            Me.columnSeparador5.AllowDBNull = false
            Me.columnSeparador5.DefaultValue = CType("",String)
            Me.columnCampoA5.AllowDBNull = false
            Me.columnCampoA5.DefaultValue = CType(0,Integer)
            Me.columnCampoB5.AllowDBNull = false
            Me.columnCampoB5.DefaultValue = CType(0,Integer)
            Me.columnCampoC5.AllowDBNull = false
            Me.columnCampoC5.DefaultValue = CType(0,Integer)
            Me.columnRegistros5.AllowDBNull = false
            Me.columnRegistros5.DefaultValue = CType(false,Boolean)
            Me.columnNLineasBloque5.AllowDBNull = false
            Me.columnNLineasBloque5.DefaultValue = CType(0,Integer)
            Me.columnLineaA5.AllowDBNull = false
            Me.columnLineaA5.DefaultValue = CType(0,Integer)
            Me.columnLineaB5.AllowDBNull = false
            Me.columnLineaB5.DefaultValue = CType(0,Integer)
            Me.columnLineaC5.AllowDBNull = false
            Me.columnLineaC5.DefaultValue = CType(0,Integer)
            Me.columnAccion5.AllowDBNull = false
            Me.columnAccion5.DefaultValue = CType(1,Integer)
            Me.columnRapport5.AllowDBNull = false
            Me.columnRapport5.DefaultValue = CType(false,Boolean)
            Me.columnFicheroRapport5.AllowDBNull = false
            Me.columnFicheroRapport5.DefaultValue = CType("",String)
            Me.columnFichero6.AllowDBNull = false
            Me.columnFichero6.DefaultValue = CType("",String)
            Me.columnPosicion6.AllowDBNull = false
            Me.columnPosicion6.DefaultValue = CType(false,Boolean)
            Me.columnIniA6.AllowDBNull = false
            Me.columnIniA6.DefaultValue = CType(0,Integer)
            Me.columnFinA6.AllowDBNull = false
            Me.columnFinA6.DefaultValue = CType(0,Integer)
            Me.columnIniB6.AllowDBNull = false
            Me.columnIniB6.DefaultValue = CType(0,Integer)
            Me.columnFinB6.AllowDBNull = false
            Me.columnFinB6.DefaultValue = CType(0,Integer)
            Me.columnIniC6.AllowDBNull = false
            Me.columnIniC6.DefaultValue = CType(0,Integer)
            Me.columnFinC6.AllowDBNull = false
            Me.columnFinC6.DefaultValue = CType(0,Integer)
            Me.columnSeparadores6.AllowDBNull = false
            Me.columnSeparadores6.DefaultValue = CType(false,Boolean)
            Me.columnSeparador6.AllowDBNull = false
            Me.columnSeparador6.DefaultValue = CType("",String)
            Me.columnCampoA6.AllowDBNull = false
            Me.columnCampoA6.DefaultValue = CType(0,Integer)
            Me.columnCampoB6.AllowDBNull = false
            Me.columnCampoB6.DefaultValue = CType(0,Integer)
            Me.columnCampoC6.AllowDBNull = false
            Me.columnCampoC6.DefaultValue = CType(0,Integer)
            Me.columnRegistros6.AllowDBNull = false
            Me.columnRegistros6.DefaultValue = CType(false,Boolean)
            Me.columnNLineasBloque6.AllowDBNull = false
            Me.columnNLineasBloque6.DefaultValue = CType(0,Integer)
            Me.columnLineaA6.AllowDBNull = false
            Me.columnLineaA6.DefaultValue = CType(0,Integer)
            Me.columnLineaB6.AllowDBNull = false
            Me.columnLineaB6.DefaultValue = CType(0,Integer)
            Me.columnLineaC6.AllowDBNull = false
            Me.columnLineaC6.DefaultValue = CType(0,Integer)
            Me.columnAccion6.AllowDBNull = false
            Me.columnAccion6.DefaultValue = CType(1,Integer)
            Me.columnRapport6.AllowDBNull = false
            Me.columnRapport6.DefaultValue = CType(false,Boolean)
            Me.columnFicheroRapport6.AllowDBNull = false
            Me.columnFicheroRapport6.DefaultValue = CType("",String)
            Me.columnFichero7.AllowDBNull = false
            Me.columnFichero7.DefaultValue = CType("",String)
            Me.columnPosicion7.AllowDBNull = false
            Me.columnPosicion7.DefaultValue = CType(false,Boolean)
            Me.columnIniA7.AllowDBNull = false
            Me.columnIniA7.DefaultValue = CType(0,Integer)
            Me.columnFinA7.AllowDBNull = false
            Me.columnFinA7.DefaultValue = CType(0,Integer)
            Me.columnIniB7.AllowDBNull = false
            Me.columnIniB7.DefaultValue = CType(0,Integer)
            Me.columnFinB7.AllowDBNull = false
            Me.columnFinB7.DefaultValue = CType(0,Integer)
            Me.columnIniC7.AllowDBNull = false
            Me.columnIniC7.DefaultValue = CType(0,Integer)
            Me.columnFinC7.AllowDBNull = false
            Me.columnFinC7.DefaultValue = CType(0,Integer)
            Me.columnSeparadores7.AllowDBNull = false
            Me.columnSeparadores7.DefaultValue = CType(false,Boolean)
            Me.columnSeparador7.AllowDBNull = false
            Me.columnSeparador7.DefaultValue = CType("",String)
            Me.columnCampoA7.AllowDBNull = false
            Me.columnCampoA7.DefaultValue = CType(0,Integer)
            Me.columnCampoB7.AllowDBNull = false
            Me.columnCampoB7.DefaultValue = CType(0,Integer)
            Me.columnCampoC7.AllowDBNull = false
            Me.columnCampoC7.DefaultValue = CType(0,Integer)
            Me.columnRegistros7.AllowDBNull = false
            Me.columnRegistros7.DefaultValue = CType(false,Boolean)
            Me.columnNLineasBloque7.AllowDBNull = false
            Me.columnNLineasBloque7.DefaultValue = CType(0,Integer)
            Me.columnLineaA7.AllowDBNull = false
            Me.columnLineaA7.DefaultValue = CType(0,Integer)
            Me.columnLineaB7.AllowDBNull = false
            Me.columnLineaB7.DefaultValue = CType(0,Integer)
            Me.columnLineaC7.AllowDBNull = false
            Me.columnLineaC7.DefaultValue = CType(0,Integer)
            Me.columnAccion7.AllowDBNull = false
            Me.columnAccion7.DefaultValue = CType(1,Integer)
            Me.columnRapport7.AllowDBNull = false
            Me.columnRapport7.DefaultValue = CType(false,Boolean)
            Me.columnFicheroRapport7.AllowDBNull = false
            Me.columnFicheroRapport7.DefaultValue = CType("",String)
            Me.columnFichero8.DefaultValue = CType("",String)
            Me.columnPosicion8.DefaultValue = CType(false,Boolean)
            Me.columnIniA8.DefaultValue = CType(0,Integer)
            Me.columnFinA8.Caption = "FinA7"
            Me.columnFinA8.DefaultValue = CType(0,Integer)
            Me.columnIniB8.Caption = "IniB7"
            Me.columnIniB8.DefaultValue = CType(0,Integer)
            Me.columnFinB8.Caption = "FinB7"
            Me.columnFinB8.DefaultValue = CType(0,Integer)
            Me.columnIniC8.Caption = "IniC7"
            Me.columnIniC8.DefaultValue = CType(0,Integer)
            Me.columnFinC8.Caption = "FinC7"
            Me.columnFinC8.DefaultValue = CType(0,Integer)
            Me.columnSeparadores8.Caption = "Separadores7"
            Me.columnSeparadores8.DefaultValue = CType(false,Boolean)
            Me.columnSeparador8.Caption = "Separador7"
            Me.columnSeparador8.DefaultValue = CType("",String)
            Me.columnCampoA8.Caption = "CampoA7"
            Me.columnCampoA8.DefaultValue = CType(0,Integer)
            Me.columnCampoB8.Caption = "CampoB7"
            Me.columnCampoB8.DefaultValue = CType(0,Integer)
            Me.columnCampoC8.Caption = "CampoC7"
            Me.columnCampoC8.DefaultValue = CType(0,Integer)
            Me.columnRegistros8.Caption = "Registros7"
            Me.columnRegistros8.DefaultValue = CType(false,Boolean)
            Me.columnNLineasBloque8.Caption = "NLineasBloque7"
            Me.columnNLineasBloque8.DefaultValue = CType(0,Integer)
            Me.columnLineaA8.Caption = "LineaA7"
            Me.columnLineaA8.DefaultValue = CType(0,Integer)
            Me.columnLineaB8.Caption = "LineaB7"
            Me.columnLineaB8.DefaultValue = CType(0,Integer)
            Me.columnLineaC8.Caption = "LineaC7"
            Me.columnLineaC8.DefaultValue = CType(0,Integer)
            Me.columnAccion8.Caption = "Accion7"
            Me.columnAccion8.DefaultValue = CType(1,Integer)
            Me.columnRapport8.Caption = "Rapport7"
            Me.columnRapport8.DefaultValue = CType(false,Boolean)
            Me.columnFicheroRapport8.Caption = "FicheroRapport7"
            Me.columnFicheroRapport8.DefaultValue = CType("",String)
            Me.columnFichero9.DefaultValue = CType("",String)
            Me.columnPosicion9.DefaultValue = CType(false,Boolean)
            Me.columnIniA9.DefaultValue = CType(0,Integer)
            Me.columnFinA9.DefaultValue = CType(0,Integer)
            Me.columnIniB9.DefaultValue = CType(0,Integer)
            Me.columnFinB9.DefaultValue = CType(0,Integer)
            Me.columnIniC9.DefaultValue = CType(0,Integer)
            Me.columnFinC9.DefaultValue = CType(0,Integer)
            Me.columnSeparadores9.DefaultValue = CType(false,Boolean)
            Me.columnSeparador9.DefaultValue = CType("",String)
            Me.columnCampoA9.DefaultValue = CType(0,Integer)
            Me.columnCampoB9.DefaultValue = CType(0,Integer)
            Me.columnCampoC9.DefaultValue = CType(0,Integer)
            Me.columnRegistros9.DefaultValue = CType(false,Boolean)
            Me.columnNLineasBloque9.DefaultValue = CType(0,Integer)
            Me.columnLineaA9.DefaultValue = CType(0,Integer)
            Me.columnLineaB9.DefaultValue = CType(0,Integer)
            Me.columnLineaC9.DefaultValue = CType(0,Integer)
            Me.columnAccion9.DefaultValue = CType(1,Integer)
            Me.columnRapport9.DefaultValue = CType(false,Boolean)
            Me.columnFicheroRapport9.DefaultValue = CType("",String)
        End Sub
        
    End Class
    
End Class
