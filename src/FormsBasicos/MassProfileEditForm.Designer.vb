<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MassProfileEditForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand82 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Articulos_Perfil", -1)
        Dim UltraGridColumn1573 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn1574 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn1575 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn1576 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion_Pantalla")
        Dim UltraGridColumn1577 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn1578 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Depto_Venta")
        Dim UltraGridColumn1579 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Grafico")
        Dim UltraGridColumn1580 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Abreviada")
        Dim UltraGridColumn1581 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Ticket")
        Dim UltraGridColumn1582 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Display")
        Dim UltraGridColumn1583 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Cocina")
        Dim UltraGridColumn1584 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Graf_Lin_1")
        Dim UltraGridColumn1585 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Graf_Lin_2")
        Dim UltraGridColumn1586 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Graf_Lin_3")
        Dim UltraGridColumn1587 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color_Fondo")
        Dim UltraGridColumn1588 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color_Letra")
        Dim UltraGridColumn1589 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva_Venta")
        Dim UltraGridColumn1590 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impresoras_Aux")
        Dim UltraGridColumn1591 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vendible")
        Dim UltraGridColumn1592 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Libre")
        Dim UltraGridColumn1593 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Confimacion_Precio")
        Dim UltraGridColumn1594 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_Peso")
        Dim UltraGridColumn1595 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comisionable")
        Dim UltraGridColumn1596 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Dos_Por_Uno")
        Dim UltraGridColumn1597 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Imprimir_Ticket_Si_Valor_Cero")
        Dim UltraGridColumn1598 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Avisar_Si_Precio_O_Unid_Cero")
        Dim UltraGridColumn1599 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Avisar_Modif_Precio_Peso")
        Dim UltraGridColumn1600 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1")
        Dim UltraGridColumn1601 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2")
        Dim UltraGridColumn1602 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3")
        Dim UltraGridColumn1603 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4")
        Dim UltraGridColumn1604 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5")
        Dim UltraGridColumn1605 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision1")
        Dim UltraGridColumn1606 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision2")
        Dim UltraGridColumn1607 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision3")
        Dim UltraGridColumn1608 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision4")
        Dim UltraGridColumn1609 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comision5")
        Dim UltraGridColumn1610 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_1")
        Dim UltraGridColumn1611 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_2")
        Dim UltraGridColumn1612 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_3")
        Dim UltraGridColumn1613 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_4")
        Dim UltraGridColumn1614 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_5")
        Dim UltraGridColumn1615 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_6")
        Dim UltraGridColumn1616 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_7")
        Dim UltraGridColumn1617 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_8")
        Dim UltraGridColumn1618 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Proporcion_9")
        Dim UltraGridColumn1619 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_2")
        Dim UltraGridColumn1620 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_3")
        Dim UltraGridColumn1621 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_4")
        Dim UltraGridColumn1622 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_5")
        Dim UltraGridColumn1623 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_6")
        Dim UltraGridColumn1624 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_7")
        Dim UltraGridColumn1625 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_8")
        Dim UltraGridColumn1626 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad_Descontar_Proporcion_9")
        Dim UltraGridColumn1627 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_2")
        Dim UltraGridColumn1628 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_3")
        Dim UltraGridColumn1629 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_4")
        Dim UltraGridColumn1630 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_5")
        Dim UltraGridColumn1631 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_6")
        Dim UltraGridColumn1632 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_7")
        Dim UltraGridColumn1633 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_8")
        Dim UltraGridColumn1634 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Proporcion_9")
        Dim UltraGridColumn1635 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_2")
        Dim UltraGridColumn1636 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_3")
        Dim UltraGridColumn1637 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_4")
        Dim UltraGridColumn1638 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_5")
        Dim UltraGridColumn1639 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_6")
        Dim UltraGridColumn1640 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_7")
        Dim UltraGridColumn1641 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_8")
        Dim UltraGridColumn1642 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1_Proporcion_9")
        Dim UltraGridColumn1643 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_2")
        Dim UltraGridColumn1644 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_3")
        Dim UltraGridColumn1645 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_4")
        Dim UltraGridColumn1646 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_5")
        Dim UltraGridColumn1647 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_6")
        Dim UltraGridColumn1648 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_7")
        Dim UltraGridColumn1649 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_8")
        Dim UltraGridColumn1650 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2_Proporcion_9")
        Dim UltraGridColumn1651 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_2")
        Dim UltraGridColumn1652 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_3")
        Dim UltraGridColumn1653 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_4")
        Dim UltraGridColumn1654 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_5")
        Dim UltraGridColumn1655 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_6")
        Dim UltraGridColumn1656 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_7")
        Dim UltraGridColumn1657 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_8")
        Dim UltraGridColumn1658 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3_Proporcion_9")
        Dim UltraGridColumn1659 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_2")
        Dim UltraGridColumn1660 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_3")
        Dim UltraGridColumn1661 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_4")
        Dim UltraGridColumn1662 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_5")
        Dim UltraGridColumn1663 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_6")
        Dim UltraGridColumn1664 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_7")
        Dim UltraGridColumn1665 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_8")
        Dim UltraGridColumn1666 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4_Proporcion_9")
        Dim UltraGridColumn1667 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_2")
        Dim UltraGridColumn1668 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_3")
        Dim UltraGridColumn1669 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_4")
        Dim UltraGridColumn1670 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_5")
        Dim UltraGridColumn1671 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_6")
        Dim UltraGridColumn1672 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_7")
        Dim UltraGridColumn1673 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_8")
        Dim UltraGridColumn1674 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5_Proporcion_9")
        Dim UltraGridColumn1675 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_2")
        Dim UltraGridColumn1676 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_3")
        Dim UltraGridColumn1677 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_4")
        Dim UltraGridColumn1678 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_5")
        Dim UltraGridColumn1679 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_6")
        Dim UltraGridColumn1680 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_7")
        Dim UltraGridColumn1681 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_8")
        Dim UltraGridColumn1682 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU_Descontar_Proporcion_9")
        Dim UltraGridColumn1683 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Perfil_Comentario")
        Dim UltraGridColumn1684 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Coment_Auto")
        Dim UltraGridColumn1685 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Combinable")
        Dim UltraGridColumn1686 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Combinado")
        Dim UltraGridColumn1687 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_1")
        Dim UltraGridColumn1688 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_2")
        Dim UltraGridColumn1689 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_3")
        Dim UltraGridColumn1690 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_4")
        Dim UltraGridColumn1691 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Base_Combinado_5")
        Dim UltraGridColumn1692 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_1")
        Dim UltraGridColumn1693 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_2")
        Dim UltraGridColumn1694 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_3")
        Dim UltraGridColumn1695 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_4")
        Dim UltraGridColumn1696 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Aux_Combinado_5")
        Dim UltraGridColumn1697 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Siempre_Combinado")
        Dim UltraGridColumn1698 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Obligatoriedad_Combinado")
        Dim UltraGridColumn1699 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Asociacion_Combinado")
        Dim UltraGridColumn1700 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Depto_Asoc_Combinado")
        Dim UltraGridColumn1701 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Maxipantalla_Asoc_Combinado")
        Dim UltraGridColumn1702 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Con_Puntos")
        Dim UltraGridColumn1703 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Extras")
        Dim UltraGridColumn1704 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Por_Cada_X_Importe")
        Dim UltraGridColumn1705 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Regalar_Y_Puntos")
        Dim UltraGridColumn1706 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Regalo")
        Dim UltraGridColumn1707 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Necesarios_Art_Regalo")
        Dim UltraGridColumn1708 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Modificable")
        Dim UltraGridColumn1709 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Por_Cada_Unidad")
        Dim UltraGridColumn1710 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Aplicar_x_Unidades")
        Dim UltraGridColumn1711 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Tipo_Aplicar")
        Dim UltraGridColumn1712 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Plu_Aplicar")
        Dim UltraGridColumn1713 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Depar_Aplicar")
        Dim UltraGridColumn1714 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Tipo_Precio_Aplicar")
        Dim UltraGridColumn1715 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SDO_Desc_Texto_Oferta")
        Dim UltraGridColumn1716 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activar_Coste_Manual_En_Ventas")
        Dim UltraGridColumn1717 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_Manual")
        Dim UltraGridColumn1718 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicial_Oferta")
        Dim UltraGridColumn1719 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Oferta")
        Dim UltraGridColumn1720 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Oferta_Activa")
        Dim UltraGridColumn1721 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta1_Precio")
        Dim UltraGridColumn1722 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta1_Dto")
        Dim UltraGridColumn1723 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_Cada_x_Uds")
        Dim UltraGridColumn1724 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_x_Uds_Regalo")
        Dim UltraGridColumn1725 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_Plu_Regalo")
        Dim UltraGridColumn1726 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta2_Descrip_Regalo")
        Dim UltraGridColumn1727 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Primeras_x_Uds")
        Dim UltraGridColumn1728 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_TipoPrecio_Primeras")
        Dim UltraGridColumn1729 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Precio_Primeras")
        Dim UltraGridColumn1730 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Siguientes_x_Uds")
        Dim UltraGridColumn1731 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta3_Precio_Siguientes")
        Dim UltraGridColumn1732 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta4_Cada_x_Uds")
        Dim UltraGridColumn1733 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta4_Precio")
        Dim UltraGridColumn1734 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tara")
        Dim UltraGridColumn1735 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ArticuloModificado")
        Dim UltraGridColumn1736 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_1")
        Dim UltraGridColumn1737 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_2")
        Dim UltraGridColumn1738 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Rebajas_3")
        Dim UltraGridColumn1739 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_1")
        Dim UltraGridColumn1740 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_2")
        Dim UltraGridColumn1741 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Rebajas_3")
        Dim UltraGridColumn1742 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_ConRebajas")
        Dim UltraGridColumn1743 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio_PorTyc")
        Dim UltraGridColumn1744 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Visible_EnTpv")
        Dim UltraGridColumn1745 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoAsocSugerencias")
        Dim UltraGridColumn1746 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_1")
        Dim UltraGridColumn1747 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_1")
        Dim UltraGridColumn1748 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_1")
        Dim UltraGridColumn1749 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_1")
        Dim UltraGridColumn1750 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_2")
        Dim UltraGridColumn1751 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_2")
        Dim UltraGridColumn1752 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_2")
        Dim UltraGridColumn1753 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_2")
        Dim UltraGridColumn1754 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_3")
        Dim UltraGridColumn1755 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_3")
        Dim UltraGridColumn1756 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_3")
        Dim UltraGridColumn1757 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_3")
        Dim UltraGridColumn1758 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Desde_x_Uds_4")
        Dim UltraGridColumn1759 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Hasta_x_Uds_4")
        Dim UltraGridColumn1760 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Precio_4")
        Dim UltraGridColumn1761 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Oferta5_Descuento_4")
        Dim UltraGridColumn1762 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Prefijo_Texto_Oferta")
        Dim UltraGridColumn1763 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn1764 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn1765 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto3")
        Dim UltraGridColumn1766 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto4")
        Dim UltraGridColumn1767 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AplicarDtosDelArticuloEn_Proporciones")
        Dim UltraGridColumn1768 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AplicarDtosDelArticuloEn_Combinados")
        Dim UltraGridColumn1769 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto5")
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab20 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab21 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.MassEditTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ArticleGrid = New CapaUtil.TellaNoGrid()
        Me.ArticleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticleProfilesDataSet = New CapaDatos.DsArticulosPerfiles()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FixCodeDescCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.TotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalArticlesLabel = New System.Windows.Forms.Label()
        Me.EditModeOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ChangeColumnButton = New CapaUtil.TellaNoBotonClick()
        Me.UtilitiesButton = New CapaUtil.TellaNoBotonClick()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RefreshButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TermNameLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StartDepartmentEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.EndDepartmentEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.TermEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AllFieldsCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.PriceOnlyCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.InitializeButton = New CapaUtil.TellaNoBotonClick()
        Me.LoadButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchEndDeptButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchStartDeptButton = New CapaUtil.TellaNoBotonClick()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TermSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GeneralColumnsList = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LoadGeneralButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAllGeneralButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectNoneGeneralButton = New CapaUtil.TellaNoBotonClick()
        Me.PricesTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LoadPricesButton = New CapaUtil.TellaNoBotonClick()
        Me.PriceColumnsList = New System.Windows.Forms.CheckedListBox()
        Me.SelectAllPricesButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectNonePricesButton = New CapaUtil.TellaNoBotonClick()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.MainTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.PanelPpal.SuspendLayout()
        Me.MassEditTabPage.SuspendLayout()
        CType(Me.ArticleGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleProfilesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.EditModeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.StartDepartmentEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDepartmentEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TermEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.PricesTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(981, 678)
        '
        'MassEditTabPage
        '
        Me.MassEditTabPage.Controls.Add(Me.ArticleGrid)
        Me.MassEditTabPage.Controls.Add(Me.Panel2)
        Me.MassEditTabPage.Controls.Add(Me.Panel1)
        Me.MassEditTabPage.Controls.Add(Me.GroupBox1)
        Me.MassEditTabPage.Location = New System.Drawing.Point(1, 23)
        Me.MassEditTabPage.Name = "UltraTabPageControl4"
        Me.MassEditTabPage.Size = New System.Drawing.Size(967, 641)
        '
        'ArticleGrid
        '
        Me.ArticleGrid.ArribaAbajo = False
        Me.ArticleGrid.AsignarLayoutEdicion = True
        Me.ArticleGrid.AsignarLayoutLectura = False
        Me.ArticleGrid.BloquearEdicion = False
        Me.ArticleGrid.DataSource = Me.ArticleBindingSource
        Appearance59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticleGrid.DisplayLayout.Appearance = Appearance59
        UltraGridColumn1573.Header.VisiblePosition = 0
        UltraGridColumn1574.Header.VisiblePosition = 1
        UltraGridColumn1575.Header.VisiblePosition = 2
        UltraGridColumn1576.Header.VisiblePosition = 3
        UltraGridColumn1577.Header.VisiblePosition = 4
        UltraGridColumn1578.Header.VisiblePosition = 5
        UltraGridColumn1579.Header.VisiblePosition = 6
        UltraGridColumn1580.Header.VisiblePosition = 7
        UltraGridColumn1581.Header.VisiblePosition = 8
        UltraGridColumn1582.Header.VisiblePosition = 9
        UltraGridColumn1583.Header.VisiblePosition = 10
        UltraGridColumn1584.Header.VisiblePosition = 11
        UltraGridColumn1585.Header.VisiblePosition = 12
        UltraGridColumn1586.Header.VisiblePosition = 13
        UltraGridColumn1587.Header.VisiblePosition = 14
        UltraGridColumn1588.Header.VisiblePosition = 15
        UltraGridColumn1589.Header.VisiblePosition = 16
        UltraGridColumn1590.Header.VisiblePosition = 17
        UltraGridColumn1591.Header.VisiblePosition = 18
        UltraGridColumn1592.Header.VisiblePosition = 19
        UltraGridColumn1593.Header.VisiblePosition = 20
        UltraGridColumn1594.Header.VisiblePosition = 21
        UltraGridColumn1595.Header.VisiblePosition = 22
        UltraGridColumn1596.Header.VisiblePosition = 23
        UltraGridColumn1597.Header.VisiblePosition = 24
        UltraGridColumn1598.Header.VisiblePosition = 25
        UltraGridColumn1599.Header.VisiblePosition = 26
        UltraGridColumn1600.Header.VisiblePosition = 27
        UltraGridColumn1601.Header.VisiblePosition = 28
        UltraGridColumn1602.Header.VisiblePosition = 29
        UltraGridColumn1603.Header.VisiblePosition = 30
        UltraGridColumn1604.Header.VisiblePosition = 31
        UltraGridColumn1605.Header.VisiblePosition = 37
        UltraGridColumn1606.Header.VisiblePosition = 38
        UltraGridColumn1607.Header.VisiblePosition = 39
        UltraGridColumn1608.Header.VisiblePosition = 40
        UltraGridColumn1609.Header.VisiblePosition = 41
        UltraGridColumn1610.Header.VisiblePosition = 42
        UltraGridColumn1611.Header.VisiblePosition = 43
        UltraGridColumn1612.Header.VisiblePosition = 44
        UltraGridColumn1613.Header.VisiblePosition = 45
        UltraGridColumn1614.Header.VisiblePosition = 46
        UltraGridColumn1615.Header.VisiblePosition = 47
        UltraGridColumn1616.Header.VisiblePosition = 48
        UltraGridColumn1617.Header.VisiblePosition = 49
        UltraGridColumn1618.Header.VisiblePosition = 50
        UltraGridColumn1619.Header.VisiblePosition = 51
        UltraGridColumn1620.Header.VisiblePosition = 52
        UltraGridColumn1621.Header.VisiblePosition = 53
        UltraGridColumn1622.Header.VisiblePosition = 54
        UltraGridColumn1623.Header.VisiblePosition = 55
        UltraGridColumn1624.Header.VisiblePosition = 56
        UltraGridColumn1625.Header.VisiblePosition = 57
        UltraGridColumn1626.Header.VisiblePosition = 58
        UltraGridColumn1627.Header.VisiblePosition = 59
        UltraGridColumn1628.Header.VisiblePosition = 60
        UltraGridColumn1629.Header.VisiblePosition = 61
        UltraGridColumn1630.Header.VisiblePosition = 62
        UltraGridColumn1631.Header.VisiblePosition = 63
        UltraGridColumn1632.Header.VisiblePosition = 64
        UltraGridColumn1633.Header.VisiblePosition = 65
        UltraGridColumn1634.Header.VisiblePosition = 66
        UltraGridColumn1635.Header.VisiblePosition = 67
        UltraGridColumn1636.Header.VisiblePosition = 68
        UltraGridColumn1637.Header.VisiblePosition = 69
        UltraGridColumn1638.Header.VisiblePosition = 70
        UltraGridColumn1639.Header.VisiblePosition = 71
        UltraGridColumn1640.Header.VisiblePosition = 72
        UltraGridColumn1641.Header.VisiblePosition = 73
        UltraGridColumn1642.Header.VisiblePosition = 74
        UltraGridColumn1643.Header.VisiblePosition = 75
        UltraGridColumn1644.Header.VisiblePosition = 76
        UltraGridColumn1645.Header.VisiblePosition = 77
        UltraGridColumn1646.Header.VisiblePosition = 78
        UltraGridColumn1647.Header.VisiblePosition = 79
        UltraGridColumn1648.Header.VisiblePosition = 80
        UltraGridColumn1649.Header.VisiblePosition = 81
        UltraGridColumn1650.Header.VisiblePosition = 82
        UltraGridColumn1651.Header.VisiblePosition = 83
        UltraGridColumn1652.Header.VisiblePosition = 84
        UltraGridColumn1653.Header.VisiblePosition = 85
        UltraGridColumn1654.Header.VisiblePosition = 86
        UltraGridColumn1655.Header.VisiblePosition = 87
        UltraGridColumn1656.Header.VisiblePosition = 88
        UltraGridColumn1657.Header.VisiblePosition = 89
        UltraGridColumn1658.Header.VisiblePosition = 90
        UltraGridColumn1659.Header.VisiblePosition = 91
        UltraGridColumn1660.Header.VisiblePosition = 92
        UltraGridColumn1661.Header.VisiblePosition = 93
        UltraGridColumn1662.Header.VisiblePosition = 94
        UltraGridColumn1663.Header.VisiblePosition = 95
        UltraGridColumn1664.Header.VisiblePosition = 96
        UltraGridColumn1665.Header.VisiblePosition = 97
        UltraGridColumn1666.Header.VisiblePosition = 98
        UltraGridColumn1667.Header.VisiblePosition = 99
        UltraGridColumn1668.Header.VisiblePosition = 100
        UltraGridColumn1669.Header.VisiblePosition = 101
        UltraGridColumn1670.Header.VisiblePosition = 102
        UltraGridColumn1671.Header.VisiblePosition = 103
        UltraGridColumn1672.Header.VisiblePosition = 104
        UltraGridColumn1673.Header.VisiblePosition = 105
        UltraGridColumn1674.Header.VisiblePosition = 106
        UltraGridColumn1675.Header.VisiblePosition = 107
        UltraGridColumn1676.Header.VisiblePosition = 108
        UltraGridColumn1677.Header.VisiblePosition = 109
        UltraGridColumn1678.Header.VisiblePosition = 110
        UltraGridColumn1679.Header.VisiblePosition = 111
        UltraGridColumn1680.Header.VisiblePosition = 112
        UltraGridColumn1681.Header.VisiblePosition = 113
        UltraGridColumn1682.Header.VisiblePosition = 114
        UltraGridColumn1683.Header.VisiblePosition = 115
        UltraGridColumn1684.Header.VisiblePosition = 116
        UltraGridColumn1685.Header.VisiblePosition = 117
        UltraGridColumn1686.Header.VisiblePosition = 118
        UltraGridColumn1687.Header.VisiblePosition = 119
        UltraGridColumn1688.Header.VisiblePosition = 120
        UltraGridColumn1689.Header.VisiblePosition = 121
        UltraGridColumn1690.Header.VisiblePosition = 122
        UltraGridColumn1691.Header.VisiblePosition = 123
        UltraGridColumn1692.Header.VisiblePosition = 124
        UltraGridColumn1693.Header.VisiblePosition = 125
        UltraGridColumn1694.Header.VisiblePosition = 126
        UltraGridColumn1695.Header.VisiblePosition = 127
        UltraGridColumn1696.Header.VisiblePosition = 128
        UltraGridColumn1697.Header.VisiblePosition = 129
        UltraGridColumn1698.Header.VisiblePosition = 130
        UltraGridColumn1699.Header.VisiblePosition = 131
        UltraGridColumn1700.Header.VisiblePosition = 132
        UltraGridColumn1701.Header.VisiblePosition = 133
        UltraGridColumn1702.Header.VisiblePosition = 134
        UltraGridColumn1703.Header.VisiblePosition = 135
        UltraGridColumn1704.Header.VisiblePosition = 136
        UltraGridColumn1705.Header.VisiblePosition = 137
        UltraGridColumn1706.Header.VisiblePosition = 138
        UltraGridColumn1707.Header.VisiblePosition = 140
        UltraGridColumn1708.Header.VisiblePosition = 142
        UltraGridColumn1709.Header.VisiblePosition = 144
        UltraGridColumn1710.Header.VisiblePosition = 146
        UltraGridColumn1711.Header.VisiblePosition = 148
        UltraGridColumn1712.Header.VisiblePosition = 150
        UltraGridColumn1713.Header.VisiblePosition = 152
        UltraGridColumn1714.Header.VisiblePosition = 154
        UltraGridColumn1715.Header.VisiblePosition = 156
        UltraGridColumn1716.Header.VisiblePosition = 139
        UltraGridColumn1717.Header.VisiblePosition = 141
        UltraGridColumn1718.Header.VisiblePosition = 143
        UltraGridColumn1719.Header.VisiblePosition = 145
        UltraGridColumn1720.Header.VisiblePosition = 147
        UltraGridColumn1721.Header.VisiblePosition = 149
        UltraGridColumn1722.Header.VisiblePosition = 151
        UltraGridColumn1723.Header.VisiblePosition = 153
        UltraGridColumn1724.Header.VisiblePosition = 155
        UltraGridColumn1725.Header.VisiblePosition = 157
        UltraGridColumn1726.Header.VisiblePosition = 158
        UltraGridColumn1727.Header.VisiblePosition = 159
        UltraGridColumn1728.Header.VisiblePosition = 160
        UltraGridColumn1729.Header.VisiblePosition = 161
        UltraGridColumn1730.Header.VisiblePosition = 162
        UltraGridColumn1731.Header.VisiblePosition = 163
        UltraGridColumn1732.Header.VisiblePosition = 164
        UltraGridColumn1733.Header.VisiblePosition = 165
        UltraGridColumn1734.Header.VisiblePosition = 166
        UltraGridColumn1735.Header.VisiblePosition = 167
        UltraGridColumn1736.Header.VisiblePosition = 168
        UltraGridColumn1737.Header.VisiblePosition = 169
        UltraGridColumn1738.Header.VisiblePosition = 170
        UltraGridColumn1739.Header.VisiblePosition = 171
        UltraGridColumn1740.Header.VisiblePosition = 172
        UltraGridColumn1741.Header.VisiblePosition = 173
        UltraGridColumn1742.Header.VisiblePosition = 174
        UltraGridColumn1743.Header.VisiblePosition = 175
        UltraGridColumn1744.Header.VisiblePosition = 176
        UltraGridColumn1745.Header.VisiblePosition = 177
        UltraGridColumn1746.Header.VisiblePosition = 178
        UltraGridColumn1747.Header.VisiblePosition = 179
        UltraGridColumn1748.Header.VisiblePosition = 180
        UltraGridColumn1749.Header.VisiblePosition = 181
        UltraGridColumn1750.Header.VisiblePosition = 182
        UltraGridColumn1751.Header.VisiblePosition = 183
        UltraGridColumn1752.Header.VisiblePosition = 184
        UltraGridColumn1753.Header.VisiblePosition = 185
        UltraGridColumn1754.Header.VisiblePosition = 186
        UltraGridColumn1755.Header.VisiblePosition = 187
        UltraGridColumn1756.Header.VisiblePosition = 188
        UltraGridColumn1757.Header.VisiblePosition = 189
        UltraGridColumn1758.Header.VisiblePosition = 190
        UltraGridColumn1759.Header.VisiblePosition = 191
        UltraGridColumn1760.Header.VisiblePosition = 192
        UltraGridColumn1761.Header.VisiblePosition = 193
        UltraGridColumn1762.Header.VisiblePosition = 194
        UltraGridColumn1763.Header.VisiblePosition = 32
        UltraGridColumn1764.Header.VisiblePosition = 33
        UltraGridColumn1765.Header.VisiblePosition = 34
        UltraGridColumn1766.Header.VisiblePosition = 35
        UltraGridColumn1767.Header.VisiblePosition = 195
        UltraGridColumn1768.Header.VisiblePosition = 196
        UltraGridColumn1769.Header.VisiblePosition = 36
        UltraGridBand82.Columns.AddRange(New Object() {UltraGridColumn1573, UltraGridColumn1574, UltraGridColumn1575, UltraGridColumn1576, UltraGridColumn1577, UltraGridColumn1578, UltraGridColumn1579, UltraGridColumn1580, UltraGridColumn1581, UltraGridColumn1582, UltraGridColumn1583, UltraGridColumn1584, UltraGridColumn1585, UltraGridColumn1586, UltraGridColumn1587, UltraGridColumn1588, UltraGridColumn1589, UltraGridColumn1590, UltraGridColumn1591, UltraGridColumn1592, UltraGridColumn1593, UltraGridColumn1594, UltraGridColumn1595, UltraGridColumn1596, UltraGridColumn1597, UltraGridColumn1598, UltraGridColumn1599, UltraGridColumn1600, UltraGridColumn1601, UltraGridColumn1602, UltraGridColumn1603, UltraGridColumn1604, UltraGridColumn1605, UltraGridColumn1606, UltraGridColumn1607, UltraGridColumn1608, UltraGridColumn1609, UltraGridColumn1610, UltraGridColumn1611, UltraGridColumn1612, UltraGridColumn1613, UltraGridColumn1614, UltraGridColumn1615, UltraGridColumn1616, UltraGridColumn1617, UltraGridColumn1618, UltraGridColumn1619, UltraGridColumn1620, UltraGridColumn1621, UltraGridColumn1622, UltraGridColumn1623, UltraGridColumn1624, UltraGridColumn1625, UltraGridColumn1626, UltraGridColumn1627, UltraGridColumn1628, UltraGridColumn1629, UltraGridColumn1630, UltraGridColumn1631, UltraGridColumn1632, UltraGridColumn1633, UltraGridColumn1634, UltraGridColumn1635, UltraGridColumn1636, UltraGridColumn1637, UltraGridColumn1638, UltraGridColumn1639, UltraGridColumn1640, UltraGridColumn1641, UltraGridColumn1642, UltraGridColumn1643, UltraGridColumn1644, UltraGridColumn1645, UltraGridColumn1646, UltraGridColumn1647, UltraGridColumn1648, UltraGridColumn1649, UltraGridColumn1650, UltraGridColumn1651, UltraGridColumn1652, UltraGridColumn1653, UltraGridColumn1654, UltraGridColumn1655, UltraGridColumn1656, UltraGridColumn1657, UltraGridColumn1658, UltraGridColumn1659, UltraGridColumn1660, UltraGridColumn1661, UltraGridColumn1662, UltraGridColumn1663, UltraGridColumn1664, UltraGridColumn1665, UltraGridColumn1666, UltraGridColumn1667, UltraGridColumn1668, UltraGridColumn1669, UltraGridColumn1670, UltraGridColumn1671, UltraGridColumn1672, UltraGridColumn1673, UltraGridColumn1674, UltraGridColumn1675, UltraGridColumn1676, UltraGridColumn1677, UltraGridColumn1678, UltraGridColumn1679, UltraGridColumn1680, UltraGridColumn1681, UltraGridColumn1682, UltraGridColumn1683, UltraGridColumn1684, UltraGridColumn1685, UltraGridColumn1686, UltraGridColumn1687, UltraGridColumn1688, UltraGridColumn1689, UltraGridColumn1690, UltraGridColumn1691, UltraGridColumn1692, UltraGridColumn1693, UltraGridColumn1694, UltraGridColumn1695, UltraGridColumn1696, UltraGridColumn1697, UltraGridColumn1698, UltraGridColumn1699, UltraGridColumn1700, UltraGridColumn1701, UltraGridColumn1702, UltraGridColumn1703, UltraGridColumn1704, UltraGridColumn1705, UltraGridColumn1706, UltraGridColumn1707, UltraGridColumn1708, UltraGridColumn1709, UltraGridColumn1710, UltraGridColumn1711, UltraGridColumn1712, UltraGridColumn1713, UltraGridColumn1714, UltraGridColumn1715, UltraGridColumn1716, UltraGridColumn1717, UltraGridColumn1718, UltraGridColumn1719, UltraGridColumn1720, UltraGridColumn1721, UltraGridColumn1722, UltraGridColumn1723, UltraGridColumn1724, UltraGridColumn1725, UltraGridColumn1726, UltraGridColumn1727, UltraGridColumn1728, UltraGridColumn1729, UltraGridColumn1730, UltraGridColumn1731, UltraGridColumn1732, UltraGridColumn1733, UltraGridColumn1734, UltraGridColumn1735, UltraGridColumn1736, UltraGridColumn1737, UltraGridColumn1738, UltraGridColumn1739, UltraGridColumn1740, UltraGridColumn1741, UltraGridColumn1742, UltraGridColumn1743, UltraGridColumn1744, UltraGridColumn1745, UltraGridColumn1746, UltraGridColumn1747, UltraGridColumn1748, UltraGridColumn1749, UltraGridColumn1750, UltraGridColumn1751, UltraGridColumn1752, UltraGridColumn1753, UltraGridColumn1754, UltraGridColumn1755, UltraGridColumn1756, UltraGridColumn1757, UltraGridColumn1758, UltraGridColumn1759, UltraGridColumn1760, UltraGridColumn1761, UltraGridColumn1762, UltraGridColumn1763, UltraGridColumn1764, UltraGridColumn1765, UltraGridColumn1766, UltraGridColumn1767, UltraGridColumn1768, UltraGridColumn1769})
        Me.ArticleGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand82)
        Me.ArticleGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ArticleGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance61.ForeColor = System.Drawing.Color.Black
        Me.ArticleGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance61
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticleGrid.DisplayLayout.Override.FixedRowAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticleGrid.DisplayLayout.Override.HeaderAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ArticleGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticleGrid.DisplayLayout.Override.RowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticleGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance27
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance28
        Appearance62.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance62
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance29
        Me.ArticleGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ArticleGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleGrid.Location = New System.Drawing.Point(12, 140)
        Me.ArticleGrid.Name = "ug_articulos"
        Me.ArticleGrid.Size = New System.Drawing.Size(945, 426)
        Me.ArticleGrid.TabIndex = 72
        '
        'ArticleBindingSource
        '
        Me.ArticleBindingSource.DataMember = "Articulos_Perfil"
        Me.ArticleBindingSource.DataSource = Me.ArticleProfilesDataSet
        '
        'ArticleProfilesDataSet
        '
        Me.ArticleProfilesDataSet.DataSetName = "DsArticulosPerfiles"
        Me.ArticleProfilesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.FixCodeDescCheck)
        Me.Panel2.Controls.Add(Me.TotalLabel)
        Me.Panel2.Controls.Add(Me.TotalArticlesLabel)
        Me.Panel2.Controls.Add(Me.EditModeOptions)
        Me.Panel2.Controls.Add(Me.ChangeColumnButton)
        Me.Panel2.Controls.Add(Me.UtilitiesButton)
        Me.Panel2.Location = New System.Drawing.Point(12, 572)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(548, 64)
        Me.Panel2.TabIndex = 72
        '
        'FixCodeDescCheck
        '
        Appearance30.FontData.BoldAsString = "True"
        Appearance30.FontData.SizeInPoints = 9.0!
        Me.FixCodeDescCheck.Appearance = Appearance30
        Me.FixCodeDescCheck.Location = New System.Drawing.Point(3, 7)
        Me.FixCodeDescCheck.Name = "uchk_fijarcodesc"
        Me.FixCodeDescCheck.Size = New System.Drawing.Size(188, 20)
        Me.FixCodeDescCheck.TabIndex = 84
        Me.FixCodeDescCheck.Text = "Fijar Código y Descripción"
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(435, 32)
        Me.TotalLabel.Name = "lbl_total"
        Me.TotalLabel.Size = New System.Drawing.Size(84, 23)
        Me.TotalLabel.TabIndex = 65
        Me.TotalLabel.Text = "0"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalLabel.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TotalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TotalArticlesLabel
        '
        Me.TotalArticlesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalArticlesLabel.Location = New System.Drawing.Point(399, 7)
        Me.TotalArticlesLabel.Name = "LblFecha"
        Me.TotalArticlesLabel.Size = New System.Drawing.Size(151, 19)
        Me.TotalArticlesLabel.TabIndex = 64
        Me.TotalArticlesLabel.Text = "Total Artículos Cargados"
        Me.TotalArticlesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EditModeOptions
        '
        Appearance31.FontData.BoldAsString = "True"
        Appearance31.FontData.SizeInPoints = 9.0!
        Me.EditModeOptions.Appearance = Appearance31
        Me.EditModeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.EditModeOptions.CheckedIndex = 0
        Me.EditModeOptions.ItemAppearance = Appearance32
        ValueListItem5.DataValue = 0
        ValueListItem5.DisplayText = "Izquierda-Derecha"
        ValueListItem6.DataValue = 1
        ValueListItem6.DisplayText = "Arriba-Abajo"
        Me.EditModeOptions.Items.Add(ValueListItem5)
        Me.EditModeOptions.Items.Add(ValueListItem6)
        Me.EditModeOptions.Location = New System.Drawing.Point(20, 28)
        Me.EditModeOptions.Name = "uopt_edicion"
        Me.EditModeOptions.Size = New System.Drawing.Size(155, 35)
        Me.EditModeOptions.TabIndex = 9
        Me.EditModeOptions.Text = "Izquierda-Derecha"
        '
        'ChangeColumnButton
        '
        Me.ChangeColumnButton.BackColor = System.Drawing.Color.Transparent
        Me.ChangeColumnButton.CausesValidation = False
        Me.ChangeColumnButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeColumnButton.Location = New System.Drawing.Point(197, 9)
        Me.ChangeColumnButton.Name = "btn_cambiar_col"
        Me.ChangeColumnButton.Size = New System.Drawing.Size(110, 45)
        Me.ChangeColumnButton.TabIndex = 8
        Me.ChangeColumnButton.TabStop = False
        Me.ChangeColumnButton.Text = "CAMBIAR TODA LA COLUMNA"
        Me.ChangeColumnButton.UseVisualStyleBackColor = True
        '
        'UtilitiesButton
        '
        Me.UtilitiesButton.BackColor = System.Drawing.Color.Transparent
        Me.UtilitiesButton.CausesValidation = False
        Me.UtilitiesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilitiesButton.Location = New System.Drawing.Point(311, 9)
        Me.UtilitiesButton.Name = "btn_utilidades"
        Me.UtilitiesButton.Size = New System.Drawing.Size(88, 45)
        Me.UtilitiesButton.TabIndex = 6
        Me.UtilitiesButton.TabStop = False
        Me.UtilitiesButton.Text = "MODIFICAR PRECIOS"
        Me.UtilitiesButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.KeyboardButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Controls.Add(Me.RefreshButton)
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Location = New System.Drawing.Point(566, 572)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(401, 72)
        Me.Panel1.TabIndex = 71
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance33
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.sinicono
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(104, 11)
        Me.KeyboardButton.Name = "btn_Teclado"
        Me.KeyboardButton.PressedAppearance = Appearance33
        Me.KeyboardButton.Size = New System.Drawing.Size(91, 45)
        Me.KeyboardButton.TabIndex = 119
        Me.KeyboardButton.Text = "Teclado"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance34
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SALIR
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(303, 11)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance34
        Me.ExitButton.Size = New System.Drawing.Size(91, 45)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'RefreshButton
        '
        Me.RefreshButton.Appearance = Appearance58
        Me.RefreshButton.BackColor = System.Drawing.Color.Transparent
        Me.RefreshButton.ConHover = True
        Me.RefreshButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefreshButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.sinicono
        Me.RefreshButton.Image = Nothing
        Me.RefreshButton.Location = New System.Drawing.Point(204, 11)
        Me.RefreshButton.Name = "btn_actualizar"
        Me.RefreshButton.PressedAppearance = Appearance58
        Me.RefreshButton.Size = New System.Drawing.Size(91, 45)
        Me.RefreshButton.TabIndex = 5
        Me.RefreshButton.Text = "ACTUALIZAR"
        Me.RefreshButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefreshButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance46
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.AYUDA
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(5, 11)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance46
        Me.HelpButton.Size = New System.Drawing.Size(91, 45)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TermNameLabel)
        Me.GroupBox1.Controls.Add(Me.StartDepartmentEditor)
        Me.GroupBox1.Controls.Add(Me.EndDepartmentEditor)
        Me.GroupBox1.Controls.Add(Me.TermEditor)
        Me.GroupBox1.Controls.Add(Me.AllFieldsCheck)
        Me.GroupBox1.Controls.Add(Me.PriceOnlyCheck)
        Me.GroupBox1.Controls.Add(Me.InitializeButton)
        Me.GroupBox1.Controls.Add(Me.LoadButton)
        Me.GroupBox1.Controls.Add(Me.SearchEndDeptButton)
        Me.GroupBox1.Controls.Add(Me.SearchStartDeptButton)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TermSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(945, 122)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parámetros de Selección"
        '
        'TermNameLabel
        '
        Me.TermNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TermNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TermNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TermNameLabel.Location = New System.Drawing.Point(314, 35)
        Me.TermNameLabel.Name = "lb_nombreterm"
        Me.TermNameLabel.Size = New System.Drawing.Size(361, 23)
        Me.TermNameLabel.TabIndex = 66
        Me.TermNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TermNameLabel.Value = Nothing
        Me.TermNameLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartDepartmentEditor
        '
        Me.StartDepartmentEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDepartmentEditor.Location = New System.Drawing.Point(826, 16)
        Me.StartDepartmentEditor.MaskInput = "nnn"
        Me.StartDepartmentEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.StartDepartmentEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.StartDepartmentEditor.Name = "depinicial"
        Me.StartDepartmentEditor.Size = New System.Drawing.Size(63, 22)
        Me.StartDepartmentEditor.TabIndex = 97
        Me.StartDepartmentEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'EndDepartmentEditor
        '
        Me.EndDepartmentEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDepartmentEditor.Location = New System.Drawing.Point(826, 55)
        Me.EndDepartmentEditor.MaskInput = "nnn"
        Me.EndDepartmentEditor.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.EndDepartmentEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EndDepartmentEditor.Name = "depfinal"
        Me.EndDepartmentEditor.Size = New System.Drawing.Size(63, 22)
        Me.EndDepartmentEditor.TabIndex = 96
        Me.EndDepartmentEditor.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'TermEditor
        '
        Me.TermEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TermEditor.Location = New System.Drawing.Point(154, 35)
        Me.TermEditor.MaskInput = "nnnnnnnnnnnnn"
        Me.TermEditor.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.TermEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TermEditor.Name = "term"
        Me.TermEditor.Size = New System.Drawing.Size(106, 22)
        Me.TermEditor.TabIndex = 89
        Me.TermEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'AllFieldsCheck
        '
        Appearance47.FontData.BoldAsString = "True"
        Appearance47.FontData.Name = "Arial"
        Appearance47.FontData.SizeInPoints = 9.0!
        Me.AllFieldsCheck.Appearance = Appearance47
        Me.AllFieldsCheck.Location = New System.Drawing.Point(54, 91)
        Me.AllFieldsCheck.Name = "uchk_tottot"
        Me.AllFieldsCheck.Size = New System.Drawing.Size(155, 20)
        Me.AllFieldsCheck.TabIndex = 88
        Me.AllFieldsCheck.Text = "Todos los Campos"
        '
        'PriceOnlyCheck
        '
        Appearance42.FontData.BoldAsString = "True"
        Appearance42.FontData.Name = "Arial"
        Appearance42.FontData.SizeInPoints = 9.0!
        Me.PriceOnlyCheck.Appearance = Appearance42
        Me.PriceOnlyCheck.Location = New System.Drawing.Point(216, 91)
        Me.PriceOnlyCheck.Name = "uchk_solopvp"
        Me.PriceOnlyCheck.Size = New System.Drawing.Size(155, 20)
        Me.PriceOnlyCheck.TabIndex = 87
        Me.PriceOnlyCheck.Text = "Sólo Precios Venta"
        '
        'InitializeButton
        '
        Me.InitializeButton.BackColor = System.Drawing.Color.Transparent
        Me.InitializeButton.CausesValidation = False
        Me.InitializeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeButton.Location = New System.Drawing.Point(829, 85)
        Me.InitializeButton.Name = "btn_inicializar"
        Me.InitializeButton.Size = New System.Drawing.Size(109, 32)
        Me.InitializeButton.TabIndex = 85
        Me.InitializeButton.TabStop = False
        Me.InitializeButton.Tag = "2"
        Me.InitializeButton.Text = "Inicializar"
        Me.InitializeButton.UseVisualStyleBackColor = True
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.CausesValidation = False
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Location = New System.Drawing.Point(711, 85)
        Me.LoadButton.Name = "btn_cargar"
        Me.LoadButton.Size = New System.Drawing.Size(109, 32)
        Me.LoadButton.TabIndex = 84
        Me.LoadButton.TabStop = False
        Me.LoadButton.Tag = "2"
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'SearchEndDeptButton
        '
        Me.SearchEndDeptButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchEndDeptButton.CausesValidation = False
        Me.SearchEndDeptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchEndDeptButton.Location = New System.Drawing.Point(896, 55)
        Me.SearchEndDeptButton.Name = "buscardep2"
        Me.SearchEndDeptButton.Size = New System.Drawing.Size(42, 23)
        Me.SearchEndDeptButton.TabIndex = 81
        Me.SearchEndDeptButton.TabStop = False
        Me.SearchEndDeptButton.Tag = "2"
        Me.SearchEndDeptButton.Text = ". . ."
        Me.SearchEndDeptButton.UseVisualStyleBackColor = True
        '
        'SearchStartDeptButton
        '
        Me.SearchStartDeptButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchStartDeptButton.CausesValidation = False
        Me.SearchStartDeptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchStartDeptButton.Location = New System.Drawing.Point(896, 16)
        Me.SearchStartDeptButton.Name = "buscardep1"
        Me.SearchStartDeptButton.Size = New System.Drawing.Size(42, 23)
        Me.SearchStartDeptButton.TabIndex = 80
        Me.SearchStartDeptButton.TabStop = False
        Me.SearchStartDeptButton.Tag = "1"
        Me.SearchStartDeptButton.Text = ". . ."
        Me.SearchStartDeptButton.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(695, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 23)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "Departamento Inicial"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(695, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 23)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "Departamento Final"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TermSearchButton
        '
        Me.TermSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.TermSearchButton.CausesValidation = False
        Me.TermSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TermSearchButton.Location = New System.Drawing.Point(266, 35)
        Me.TermSearchButton.Name = "buscarterm"
        Me.TermSearchButton.Size = New System.Drawing.Size(42, 23)
        Me.TermSearchButton.TabIndex = 62
        Me.TermSearchButton.TabStop = False
        Me.TermSearchButton.Tag = "1"
        Me.TermSearchButton.Text = ". . ."
        Me.TermSearchButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(54, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 23)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Nº de Perfil"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GeneralColumnsList)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(967, 641)
        '
        'GeneralColumnsList
        '
        Me.GeneralColumnsList.BackColor = System.Drawing.Color.White
        Me.GeneralColumnsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GeneralColumnsList.CheckOnClick = True
        Me.GeneralColumnsList.ColumnWidth = 300
        Me.GeneralColumnsList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralColumnsList.FormattingEnabled = True
        Me.GeneralColumnsList.Location = New System.Drawing.Point(18, 34)
        Me.GeneralColumnsList.MultiColumn = True
        Me.GeneralColumnsList.Name = "chk_paramgen"
        Me.GeneralColumnsList.Size = New System.Drawing.Size(905, 561)
        Me.GeneralColumnsList.TabIndex = 79
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.LoadGeneralButton)
        Me.GroupBox2.Controls.Add(Me.SelectAllGeneralButton)
        Me.GroupBox2.Controls.Add(Me.SelectNoneGeneralButton)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(945, 621)
        Me.GroupBox2.TabIndex = 81
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Selección de Columnas"
        '
        'LoadGeneralButton
        '
        Me.LoadGeneralButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadGeneralButton.CausesValidation = False
        Me.LoadGeneralButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadGeneralButton.Location = New System.Drawing.Point(730, 581)
        Me.LoadGeneralButton.Name = "btn_cargar_gen"
        Me.LoadGeneralButton.Size = New System.Drawing.Size(94, 34)
        Me.LoadGeneralButton.TabIndex = 85
        Me.LoadGeneralButton.TabStop = False
        Me.LoadGeneralButton.Tag = "2"
        Me.LoadGeneralButton.Text = "Cargar"
        Me.LoadGeneralButton.UseVisualStyleBackColor = True
        '
        'SelectAllGeneralButton
        '
        Me.SelectAllGeneralButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllGeneralButton.CausesValidation = False
        Me.SelectAllGeneralButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllGeneralButton.Location = New System.Drawing.Point(843, 581)
        Me.SelectAllGeneralButton.Name = "btn_todo_gen"
        Me.SelectAllGeneralButton.Size = New System.Drawing.Size(45, 34)
        Me.SelectAllGeneralButton.TabIndex = 8
        Me.SelectAllGeneralButton.TabStop = False
        Me.SelectAllGeneralButton.Text = "T"
        Me.SelectAllGeneralButton.UseVisualStyleBackColor = True
        '
        'SelectNoneGeneralButton
        '
        Me.SelectNoneGeneralButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectNoneGeneralButton.CausesValidation = False
        Me.SelectNoneGeneralButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectNoneGeneralButton.Location = New System.Drawing.Point(894, 581)
        Me.SelectNoneGeneralButton.Name = "btn_ningun_gen"
        Me.SelectNoneGeneralButton.Size = New System.Drawing.Size(45, 34)
        Me.SelectNoneGeneralButton.TabIndex = 80
        Me.SelectNoneGeneralButton.TabStop = False
        Me.SelectNoneGeneralButton.Text = "N"
        Me.SelectNoneGeneralButton.UseVisualStyleBackColor = True
        '
        'PricesTabPage
        '
        Me.PricesTabPage.Controls.Add(Me.GroupBox3)
        Me.PricesTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.PricesTabPage.Name = "UltraTabPageControl3"
        Me.PricesTabPage.Size = New System.Drawing.Size(967, 641)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.LoadPricesButton)
        Me.GroupBox3.Controls.Add(Me.PriceColumnsList)
        Me.GroupBox3.Controls.Add(Me.SelectAllPricesButton)
        Me.GroupBox3.Controls.Add(Me.SelectNonePricesButton)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(945, 620)
        Me.GroupBox3.TabIndex = 109
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Selección de Columnas"
        '
        'LoadPricesButton
        '
        Me.LoadPricesButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadPricesButton.CausesValidation = False
        Me.LoadPricesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadPricesButton.Location = New System.Drawing.Point(731, 580)
        Me.LoadPricesButton.Name = "btn_cargar_precios"
        Me.LoadPricesButton.Size = New System.Drawing.Size(94, 34)
        Me.LoadPricesButton.TabIndex = 109
        Me.LoadPricesButton.TabStop = False
        Me.LoadPricesButton.Tag = "2"
        Me.LoadPricesButton.Text = "Cargar"
        Me.LoadPricesButton.UseVisualStyleBackColor = True
        '
        'PriceColumnsList
        '
        Me.PriceColumnsList.BackColor = System.Drawing.Color.White
        Me.PriceColumnsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PriceColumnsList.CheckOnClick = True
        Me.PriceColumnsList.ColumnWidth = 300
        Me.PriceColumnsList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceColumnsList.FormattingEnabled = True
        Me.PriceColumnsList.Location = New System.Drawing.Point(6, 19)
        Me.PriceColumnsList.MultiColumn = True
        Me.PriceColumnsList.Name = "chk_precios"
        Me.PriceColumnsList.Size = New System.Drawing.Size(617, 561)
        Me.PriceColumnsList.TabIndex = 106
        '
        'SelectAllPricesButton
        '
        Me.SelectAllPricesButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllPricesButton.CausesValidation = False
        Me.SelectAllPricesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllPricesButton.Location = New System.Drawing.Point(843, 580)
        Me.SelectAllPricesButton.Name = "btn_todo_precios"
        Me.SelectAllPricesButton.Size = New System.Drawing.Size(45, 34)
        Me.SelectAllPricesButton.TabIndex = 107
        Me.SelectAllPricesButton.TabStop = False
        Me.SelectAllPricesButton.Text = "T"
        Me.SelectAllPricesButton.UseVisualStyleBackColor = True
        '
        'SelectNonePricesButton
        '
        Me.SelectNonePricesButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectNonePricesButton.CausesValidation = False
        Me.SelectNonePricesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectNonePricesButton.Location = New System.Drawing.Point(894, 580)
        Me.SelectNonePricesButton.Name = "btn_ningun_precios"
        Me.SelectNonePricesButton.Size = New System.Drawing.Size(45, 34)
        Me.SelectNonePricesButton.TabIndex = 108
        Me.SelectNonePricesButton.TabStop = False
        Me.SelectNonePricesButton.Text = "N"
        Me.SelectNonePricesButton.UseVisualStyleBackColor = True
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(967, 641)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.PricesTabPage)
        Me.MainTabControl.Controls.Add(Me.MassEditTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(6, 6)
        Me.MainTabControl.Name = "ut_com"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(971, 667)
        Me.MainTabControl.TabIndex = 69
        UltraTab19.TabPage = Me.MassEditTabPage
        UltraTab19.Text = "Modificación Masiva"
        UltraTab20.TabPage = Me.UltraTabPageControl1
        UltraTab20.Text = "Parámetros Generales"
        UltraTab21.TabPage = Me.PricesTabPage
        UltraTab21.Text = "Precios"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab19, UltraTab20, UltraTab21})
        '
        'MassProfileEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(981, 678)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormModMasivaTerm"
        Me.ShowInTaskbar = False
        Me.Text = "MODIFICACIÓN MASIVA DE PERFILES DE ARTÍCULOS "
        Me.PanelPpal.ResumeLayout(False)
        Me.MassEditTabPage.ResumeLayout(False)
        CType(Me.ArticleGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleProfilesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.EditModeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.StartDepartmentEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDepartmentEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TermEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.PricesTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TermSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PriceColumnsList As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents SelectAllPricesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectNonePricesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectNoneGeneralButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents PricesTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GeneralColumnsList As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SelectAllGeneralButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchStartDeptButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalArticlesLabel As System.Windows.Forms.Label
    Friend WithEvents MainTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents MassEditTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents EditModeOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ChangeColumnButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents UtilitiesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefreshButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents StartDepartmentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EndDepartmentEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TermEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AllFieldsCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents PriceOnlyCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents InitializeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchEndDeptButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TermNameLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ArticleGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ArticleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArticleProfilesDataSet As CapaDatos.DsArticulosPerfiles
    Friend WithEvents LoadGeneralButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LoadPricesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FixCodeDescCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
End Class
