<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCambioLinea
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ComandasLineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Comanda")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaMenu")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumCambio")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pasado")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anulado")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraAlta")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MinutosDesdeAltaHastaPasado")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaSubstituta")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumImpresion")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EstadoLinea")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_LineaSustituta")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasComentarios_ComandasLineas")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasFastFood_ComandasLineas")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasSuplementos_ComandasLineas")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasPack_ComandasLineas")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasTraspasos_ComandasLineas")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasComentarios_ComandasLineas", 0)
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasFastFood_ComandasLineas", 0)
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Destacar")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsAlfa", 0)
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasSuplementos_ComandasLineas", 0)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_SuplementosComentarios_LineasSuplementos")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_SuplementosComentarios_LineasSuplementos", 3)
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Suplemento")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasPack_ComandasLineas", 0)
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_SuplementosPack_LineasPack")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_SuplementosPack_LineasPack", 5)
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pack")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasTraspasos_ComandasLineas", 0)
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumReferenciaMesa")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumSalon")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroComandaCocina")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoMovimiento")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ComandasLineas", -1)
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLinea")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Comanda")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaMenu")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumCambio")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pasado")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anulado")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraAlta")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MinutosDesdeAltaHastaPasado")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaSubstituta")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumImpresion")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EstadoLinea")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel_LineaSustituta")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasComentarios_ComandasLineas")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasFastFood_ComandasLineas")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasSuplementos_ComandasLineas")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasPack_ComandasLineas")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_LineasTraspasos_ComandasLineas")
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasComentarios_ComandasLineas", 0)
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasFastFood_ComandasLineas", 0)
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Destacar")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UdsAlfa", 0)
        Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasSuplementos_ComandasLineas", 0)
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_SuplementosComentarios_LineasSuplementos")
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_SuplementosComentarios_LineasSuplementos", 3)
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Suplemento")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand14 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasPack_ComandasLineas", 0)
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_SuplementosPack_LineasPack")
        Dim UltraGridBand15 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_SuplementosPack_LineasPack", 5)
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pack")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand16 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_LineasTraspasos_ComandasLineas", 0)
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdLineaComanda")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumReferenciaMesa")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumSalon")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumeroComandaCocina")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoMovimiento")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.DsMonitorCocina = New CapaDatosCocina.DsMonitorCocina()
        Me.ComandasLineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridLineaOriginal = New CapaUtil.TellaNoGrid()
        Me.UltraCalcManager1 = New Infragistics.Win.UltraWinCalcManager.UltraCalcManager(Me.components)
        Me.ComandasLineaNuevaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridLineaNueva = New CapaUtil.TellaNoGrid()
        Me.BotonRealizarCambio = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonPosponerCambio = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComandasLineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLineaOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCalcManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComandasLineaNuevaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLineaNueva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BotonPosponerCambio)
        Me.PanelPie.Controls.Add(Me.BotonRealizarCambio)
        Me.PanelPie.Location = New System.Drawing.Point(0, 294)
        Me.PanelPie.Size = New System.Drawing.Size(621, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GridLineaNueva)
        Me.PanelPpal.Controls.Add(Me.GridLineaOriginal)
        Me.PanelPpal.Size = New System.Drawing.Size(621, 363)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridLineaOriginal, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridLineaNueva, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'DsMonitorCocina
        '
        Me.DsMonitorCocina.DataSetName = "DsMonitorCocina"
        Me.DsMonitorCocina.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComandasLineasBindingSource
        '
        Me.ComandasLineasBindingSource.DataMember = "ComandasLineas"
        Me.ComandasLineasBindingSource.DataSource = Me.DsMonitorCocina
        '
        'GridLineaOriginal
        '
        Me.GridLineaOriginal.ArribaAbajo = False
        Me.GridLineaOriginal.AsignarLayoutEdicion = False
        Me.GridLineaOriginal.AsignarLayoutLectura = False
        Me.GridLineaOriginal.BloquearEdicion = False
        Me.GridLineaOriginal.CalcManager = Me.UltraCalcManager1
        Me.GridLineaOriginal.DataSource = Me.ComandasLineasBindingSource
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridLineaOriginal.DisplayLayout.Appearance = Appearance11
        Me.GridLineaOriginal.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Hidden = True
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn12.CellAppearance = Appearance3
        UltraGridColumn12.Format = "0.###"
        UltraGridColumn12.Header.Caption = "Uds"
        UltraGridColumn12.Header.VisiblePosition = 8
        UltraGridColumn12.Width = 46
        UltraGridColumn14.Header.Caption = "Descripción"
        UltraGridColumn14.Header.VisiblePosition = 9
        UltraGridColumn14.Width = 178
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 11
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 12
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 13
        UltraGridColumn11.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 14
        UltraGridColumn13.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 15
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 16
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.Caption = "N"
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn17.Width = 22
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn12, UltraGridColumn14, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn13, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        UltraGridBand1.Indentation = 0
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn23.Format = ""
        UltraGridColumn23.Header.VisiblePosition = 0
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 1
        UltraGridColumn24.Hidden = True
        Appearance10.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn25.CellAppearance = Appearance10
        UltraGridColumn25.Format = "0.###"
        UltraGridColumn25.Header.VisiblePosition = 2
        UltraGridColumn25.Width = 44
        UltraGridColumn26.Header.VisiblePosition = 3
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26})
        UltraGridBand2.Indentation = 10
        UltraGridBand3.ColHeadersVisible = False
        UltraGridColumn27.Header.VisiblePosition = 0
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 1
        UltraGridColumn28.Hidden = True
        Appearance22.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn29.CellAppearance = Appearance22
        UltraGridColumn29.Format = "0.###"
        UltraGridColumn29.Header.VisiblePosition = 3
        UltraGridColumn29.Hidden = True
        UltraGridColumn29.Width = 46
        UltraGridColumn30.Header.VisiblePosition = 4
        UltraGridColumn31.Header.VisiblePosition = 5
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Formula = "if ([Destacar],""""," & _
    "if ([Unidades]=0,""SIN""," & _
    "floor([Unidades])))"
        UltraGridColumn32.Header.VisiblePosition = 2
        UltraGridColumn32.Width = 46
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        UltraGridBand3.Indentation = 10
        UltraGridBand4.ColHeadersVisible = False
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn33.CellAppearance = Appearance12
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn34.Hidden = True
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn35.CellAppearance = Appearance13
        UltraGridColumn35.Format = "0.###"
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridColumn35.Width = 46
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridColumn37.Header.VisiblePosition = 4
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37})
        UltraGridBand4.Indentation = 10
        UltraGridBand5.ColHeadersVisible = False
        UltraGridColumn38.Header.VisiblePosition = 0
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.Header.VisiblePosition = 1
        UltraGridColumn39.Hidden = True
        UltraGridColumn40.Header.VisiblePosition = 2
        UltraGridColumn40.Hidden = True
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn41.CellAppearance = Appearance14
        UltraGridColumn41.Format = "0.###"
        UltraGridColumn41.Header.VisiblePosition = 3
        UltraGridColumn41.Width = 46
        UltraGridColumn42.Header.VisiblePosition = 4
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42})
        UltraGridBand5.Indentation = 10
        UltraGridColumn43.Header.VisiblePosition = 0
        UltraGridColumn44.Header.VisiblePosition = 1
        UltraGridColumn45.Header.VisiblePosition = 2
        UltraGridColumn46.Header.VisiblePosition = 3
        UltraGridColumn47.Header.VisiblePosition = 4
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47})
        UltraGridColumn48.Header.VisiblePosition = 0
        UltraGridColumn49.Header.VisiblePosition = 1
        UltraGridColumn50.Header.VisiblePosition = 2
        UltraGridColumn51.Header.VisiblePosition = 3
        UltraGridColumn52.Header.VisiblePosition = 4
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52})
        UltraGridColumn53.Header.VisiblePosition = 0
        UltraGridColumn54.Header.VisiblePosition = 1
        UltraGridColumn55.Header.VisiblePosition = 2
        UltraGridColumn56.Header.VisiblePosition = 3
        UltraGridColumn57.Header.VisiblePosition = 4
        UltraGridColumn58.Header.VisiblePosition = 5
        UltraGridColumn59.Header.VisiblePosition = 6
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59})
        UltraGridBand8.Hidden = True
        Me.GridLineaOriginal.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridLineaOriginal.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridLineaOriginal.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.GridLineaOriginal.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridLineaOriginal.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.GridLineaOriginal.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.GridLineaOriginal.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.GridLineaOriginal.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Appearance1.BackColor = System.Drawing.Color.LightSkyBlue
        Appearance1.BackColor2 = System.Drawing.Color.CornflowerBlue
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.SizeInPoints = 14.0!
        Me.GridLineaOriginal.DisplayLayout.CaptionAppearance = Appearance1
        Me.GridLineaOriginal.DisplayLayout.InterBandSpacing = 0
        Me.GridLineaOriginal.DisplayLayout.MaxColScrollRegions = 1
        Me.GridLineaOriginal.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridLineaOriginal.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridLineaOriginal.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridLineaOriginal.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridLineaOriginal.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridLineaOriginal.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLineaOriginal.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLineaOriginal.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridLineaOriginal.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLineaOriginal.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.GridLineaOriginal.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.GridLineaOriginal.DisplayLayout.Override.FixedRowIndicator = Infragistics.Win.UltraWinGrid.FixedRowIndicator.None
        Appearance2.BackColor = System.Drawing.Color.PaleGreen
        Appearance2.BackColor2 = System.Drawing.Color.LightGreen
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.GridLineaOriginal.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.GridLineaOriginal.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridLineaOriginal.DisplayLayout.Override.RowAppearance = Appearance4
        Me.GridLineaOriginal.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLineaOriginal.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridLineaOriginal.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLineaOriginal.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLineaOriginal.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLineaOriginal.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridLineaOriginal.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridLineaOriginal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLineaOriginal.Location = New System.Drawing.Point(15, 5)
        Me.GridLineaOriginal.Margin = New System.Windows.Forms.Padding(4)
        Me.GridLineaOriginal.Name = "GridLineaOriginal"
        Me.GridLineaOriginal.Size = New System.Drawing.Size(282, 273)
        Me.GridLineaOriginal.SupportThemes = False
        Me.GridLineaOriginal.TabIndex = 1
        Me.GridLineaOriginal.Text = "Línea Original"
        '
        'UltraCalcManager1
        '
        Me.UltraCalcManager1.ContainingControl = Me
        '
        'ComandasLineaNuevaBindingSource
        '
        Me.ComandasLineaNuevaBindingSource.DataMember = "ComandasLineas"
        Me.ComandasLineaNuevaBindingSource.DataSource = Me.DsMonitorCocina
        '
        'GridLineaNueva
        '
        Me.GridLineaNueva.ArribaAbajo = False
        Me.GridLineaNueva.AsignarLayoutEdicion = False
        Me.GridLineaNueva.AsignarLayoutLectura = False
        Me.GridLineaNueva.BloquearEdicion = False
        Me.GridLineaNueva.CalcManager = Me.UltraCalcManager1
        Me.GridLineaNueva.DataSource = Me.ComandasLineaNuevaBindingSource
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridLineaNueva.DisplayLayout.Appearance = Appearance5
        Me.GridLineaNueva.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn60.Header.VisiblePosition = 1
        UltraGridColumn60.Hidden = True
        UltraGridColumn61.Header.VisiblePosition = 2
        UltraGridColumn61.Hidden = True
        UltraGridColumn62.Header.VisiblePosition = 3
        UltraGridColumn62.Hidden = True
        UltraGridColumn63.Header.VisiblePosition = 4
        UltraGridColumn63.Hidden = True
        UltraGridColumn64.Header.VisiblePosition = 5
        UltraGridColumn64.Hidden = True
        UltraGridColumn65.Header.VisiblePosition = 6
        UltraGridColumn65.Hidden = True
        UltraGridColumn66.Header.VisiblePosition = 7
        UltraGridColumn66.Hidden = True
        Appearance15.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn67.CellAppearance = Appearance15
        UltraGridColumn67.Format = "0.###"
        UltraGridColumn67.Header.Caption = "Uds"
        UltraGridColumn67.Header.VisiblePosition = 8
        UltraGridColumn67.Width = 46
        UltraGridColumn68.Header.Caption = "Descripción"
        UltraGridColumn68.Header.VisiblePosition = 9
        UltraGridColumn68.Width = 180
        UltraGridColumn69.Header.VisiblePosition = 10
        UltraGridColumn69.Hidden = True
        UltraGridColumn70.Header.VisiblePosition = 11
        UltraGridColumn70.Hidden = True
        UltraGridColumn71.Header.VisiblePosition = 12
        UltraGridColumn71.Hidden = True
        UltraGridColumn72.Header.VisiblePosition = 13
        UltraGridColumn72.Hidden = True
        UltraGridColumn73.Header.VisiblePosition = 14
        UltraGridColumn73.Hidden = True
        UltraGridColumn74.Header.VisiblePosition = 15
        UltraGridColumn74.Hidden = True
        UltraGridColumn75.Header.VisiblePosition = 16
        UltraGridColumn75.Hidden = True
        UltraGridColumn76.Header.Caption = "N"
        UltraGridColumn76.Header.VisiblePosition = 0
        UltraGridColumn76.Width = 21
        UltraGridColumn77.Header.VisiblePosition = 17
        UltraGridColumn78.Header.VisiblePosition = 18
        UltraGridColumn79.Header.VisiblePosition = 19
        UltraGridColumn80.Header.VisiblePosition = 20
        UltraGridColumn81.Header.VisiblePosition = 21
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81})
        UltraGridBand9.Indentation = 0
        UltraGridBand10.ColHeadersVisible = False
        UltraGridColumn82.Format = ""
        UltraGridColumn82.Header.VisiblePosition = 0
        UltraGridColumn82.Hidden = True
        UltraGridColumn83.Header.VisiblePosition = 1
        UltraGridColumn83.Hidden = True
        Appearance16.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn84.CellAppearance = Appearance16
        UltraGridColumn84.Format = "0.###"
        UltraGridColumn84.Header.VisiblePosition = 2
        UltraGridColumn84.Width = 44
        UltraGridColumn85.Header.VisiblePosition = 3
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85})
        UltraGridBand10.Indentation = 10
        UltraGridBand11.ColHeadersVisible = False
        UltraGridColumn86.Header.VisiblePosition = 0
        UltraGridColumn86.Hidden = True
        UltraGridColumn87.Header.VisiblePosition = 1
        UltraGridColumn87.Hidden = True
        Appearance17.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn88.CellAppearance = Appearance17
        UltraGridColumn88.Format = "0.###"
        UltraGridColumn88.Header.VisiblePosition = 3
        UltraGridColumn88.Hidden = True
        UltraGridColumn88.Width = 46
        UltraGridColumn89.Header.VisiblePosition = 4
        UltraGridColumn90.Header.VisiblePosition = 5
        UltraGridColumn90.Hidden = True
        UltraGridColumn91.Formula = "if ([Destacar],""""," & _
    "if ([Unidades]=0,""SIN""," & _
    "floor([Unidades])))"
        UltraGridColumn91.Header.VisiblePosition = 2
        UltraGridColumn91.Width = 46
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91})
        UltraGridBand11.Indentation = 10
        UltraGridBand12.ColHeadersVisible = False
        Appearance18.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn92.CellAppearance = Appearance18
        UltraGridColumn92.Header.VisiblePosition = 0
        UltraGridColumn92.Hidden = True
        UltraGridColumn93.Header.VisiblePosition = 1
        UltraGridColumn93.Hidden = True
        Appearance19.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn94.CellAppearance = Appearance19
        UltraGridColumn94.Format = "0.###"
        UltraGridColumn94.Header.VisiblePosition = 2
        UltraGridColumn94.Width = 46
        UltraGridColumn95.Header.VisiblePosition = 3
        UltraGridColumn96.Header.VisiblePosition = 4
        UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96})
        UltraGridBand12.Indentation = 10
        UltraGridBand13.ColHeadersVisible = False
        UltraGridColumn97.Header.VisiblePosition = 0
        UltraGridColumn97.Hidden = True
        UltraGridColumn98.Header.VisiblePosition = 1
        UltraGridColumn98.Hidden = True
        UltraGridColumn99.Header.VisiblePosition = 2
        UltraGridColumn99.Hidden = True
        Appearance20.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn100.CellAppearance = Appearance20
        UltraGridColumn100.Format = "0.###"
        UltraGridColumn100.Header.VisiblePosition = 3
        UltraGridColumn100.Width = 46
        UltraGridColumn101.Header.VisiblePosition = 4
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101})
        UltraGridBand13.Indentation = 10
        UltraGridColumn102.Header.VisiblePosition = 0
        UltraGridColumn103.Header.VisiblePosition = 1
        UltraGridColumn104.Header.VisiblePosition = 2
        UltraGridColumn105.Header.VisiblePosition = 3
        UltraGridColumn106.Header.VisiblePosition = 4
        UltraGridBand14.Columns.AddRange(New Object() {UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106})
        UltraGridColumn107.Header.VisiblePosition = 0
        UltraGridColumn108.Header.VisiblePosition = 1
        UltraGridColumn109.Header.VisiblePosition = 2
        UltraGridColumn110.Header.VisiblePosition = 3
        UltraGridColumn111.Header.VisiblePosition = 4
        UltraGridBand15.Columns.AddRange(New Object() {UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111})
        UltraGridColumn112.Header.VisiblePosition = 0
        UltraGridColumn113.Header.VisiblePosition = 1
        UltraGridColumn114.Header.VisiblePosition = 2
        UltraGridColumn115.Header.VisiblePosition = 3
        UltraGridColumn116.Header.VisiblePosition = 4
        UltraGridColumn117.Header.VisiblePosition = 5
        UltraGridColumn118.Header.VisiblePosition = 6
        UltraGridBand16.Columns.AddRange(New Object() {UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118})
        UltraGridBand16.Hidden = True
        Me.GridLineaNueva.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.GridLineaNueva.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Me.GridLineaNueva.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.GridLineaNueva.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Me.GridLineaNueva.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.GridLineaNueva.DisplayLayout.BandsSerializer.Add(UltraGridBand14)
        Me.GridLineaNueva.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.GridLineaNueva.DisplayLayout.BandsSerializer.Add(UltraGridBand16)
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.FontData.SizeInPoints = 14.0!
        Me.GridLineaNueva.DisplayLayout.CaptionAppearance = Appearance6
        Me.GridLineaNueva.DisplayLayout.InterBandSpacing = 0
        Me.GridLineaNueva.DisplayLayout.MaxColScrollRegions = 1
        Me.GridLineaNueva.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridLineaNueva.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridLineaNueva.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridLineaNueva.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.GridLineaNueva.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.GridLineaNueva.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLineaNueva.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLineaNueva.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridLineaNueva.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLineaNueva.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.GridLineaNueva.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.GridLineaNueva.DisplayLayout.Override.FixedRowIndicator = Infragistics.Win.UltraWinGrid.FixedRowIndicator.None
        Appearance7.BackColor = System.Drawing.Color.PaleGreen
        Appearance7.BackColor2 = System.Drawing.Color.LightGreen
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.GridLineaNueva.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.GridLineaNueva.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridLineaNueva.DisplayLayout.Override.RowAppearance = Appearance8
        Me.GridLineaNueva.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridLineaNueva.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridLineaNueva.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLineaNueva.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLineaNueva.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridLineaNueva.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.GridLineaNueva.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridLineaNueva.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLineaNueva.Location = New System.Drawing.Point(315, 5)
        Me.GridLineaNueva.Margin = New System.Windows.Forms.Padding(4)
        Me.GridLineaNueva.Name = "GridLineaNueva"
        Me.GridLineaNueva.Size = New System.Drawing.Size(282, 273)
        Me.GridLineaNueva.SupportThemes = False
        Me.GridLineaNueva.TabIndex = 2
        Me.GridLineaNueva.Text = "Línea Nueva"
        '
        'BotonRealizarCambio
        '
        Me.BotonRealizarCambio.Appearance = Appearance9
        Me.BotonRealizarCambio.BackColor = System.Drawing.Color.Transparent
        Me.BotonRealizarCambio.ConHover = True
        Me.BotonRealizarCambio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonRealizarCambio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonRealizarCambio.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonRealizarCambio.Image = Nothing
        Me.BotonRealizarCambio.Location = New System.Drawing.Point(349, 11)
        Me.BotonRealizarCambio.Name = "BotonRealizarCambio"
        Me.BotonRealizarCambio.PressedAppearance = Appearance9
        Me.BotonRealizarCambio.Size = New System.Drawing.Size(153, 45)
        Me.BotonRealizarCambio.TabIndex = 3
        Me.BotonRealizarCambio.Text = "Realizar Cambio"
        Me.BotonRealizarCambio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonRealizarCambio.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BotonPosponerCambio
        '
        Me.BotonPosponerCambio.Appearance = Appearance21
        Me.BotonPosponerCambio.BackColor = System.Drawing.Color.Transparent
        Me.BotonPosponerCambio.ConHover = True
        Me.BotonPosponerCambio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonPosponerCambio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonPosponerCambio.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonPosponerCambio.Image = Nothing
        Me.BotonPosponerCambio.Location = New System.Drawing.Point(116, 11)
        Me.BotonPosponerCambio.Name = "BotonPosponerCambio"
        Me.BotonPosponerCambio.PressedAppearance = Appearance21
        Me.BotonPosponerCambio.Size = New System.Drawing.Size(153, 45)
        Me.BotonPosponerCambio.TabIndex = 4
        Me.BotonPosponerCambio.Text = "Posponer Cambio"
        Me.BotonPosponerCambio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonPosponerCambio.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormCambioLinea
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(621, 363)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(633, 409)
        Me.MinimumSize = New System.Drawing.Size(619, 372)
        Me.Name = "FormCambioLinea"
        Me.ShowInTaskbar = False
        Me.Text = "Cambio de Línea"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.DsMonitorCocina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComandasLineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLineaOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCalcManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComandasLineaNuevaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLineaNueva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsMonitorCocina As CapaDatosCocina.DsMonitorCocina
    Friend WithEvents ComandasLineasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridLineaOriginal As CapaUtil.TellaNoGrid
    Friend WithEvents ComandasLineaNuevaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridLineaNueva As CapaUtil.TellaNoGrid
    Friend WithEvents BotonRealizarCambio As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonPosponerCambio As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UltraCalcManager1 As Infragistics.Win.UltraWinCalcManager.UltraCalcManager

End Class
