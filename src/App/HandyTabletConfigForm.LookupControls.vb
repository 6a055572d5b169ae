' Links the form's lookup controls to their input controls and database tables by assigning
' control references and strings, with no query or data read here. Each search button gets a
' linked input control, a table name and a comma-separated column list. Each label gets a linked
' input control plus a table to read, a column to match and a column to show. Most inputs have one
' button and one label that hold the same control in Cfg01_ControlEnlace, but each side names its
' own table and columns.
Imports CapaDatos
Imports CapaUtil

Partial Public Class HandyTabletConfigForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Runs as one pass of assignments and reads nothing back, so calling it again stores the same
    ''' values. Every control it touches must already exist when it runs, because each assignment
    ''' goes through that control field.
    ''' </summary>
    Private Sub ConfigureControlBindings()

        'Configuraciones Controles
        TerminalBuscar.Cfg01_ControlEnlace = Terminal
        ' TerminalBuscar names a different table and columns from its paired label Descripcion,
        ' though both are bound to Terminal, so changing one leaves the other as it is.
        TerminalBuscar.Cfg02_TablaSQL = "Config_HandyTablet"
        ' The column list is a single string; "Terminal,Descripcion" names two columns in that
        ' order.
        TerminalBuscar.Cfg03_ColumnasSQL = "Terminal,Descripcion"

        ' Labels take four settings: the shared input, the table to read, the column to match
        ' against, and the column to show. Here that is Terminales, matched on Codigo, showing
        ' Descripcion.
        Descripcion.Cfg01_ControlEnlace = Terminal
        Descripcion.cfg02_TablaLectura = "Terminales"
        Descripcion.cfg03_ColumnaLectura = "Codigo"
        Descripcion.cfg04_ColumnaMostrar = "Descripcion"


        ' Nine waiter buttons, numbered 1 to 9, each link to the Camarero_Obligatorio field with
        ' the same number and all use Camareros with Codigo,Nombre. Adding a slot needs a button
        ' block and a label block with matching numbers.
        WaiterSearchButton1.Cfg01_ControlEnlace = Camarero_Obligatorio1
        WaiterSearchButton1.Cfg02_TablaSQL = "Camareros"
        WaiterSearchButton1.Cfg03_ColumnasSQL = "Codigo,Nombre"

        WaiterSearchButton2.Cfg01_ControlEnlace = Camarero_Obligatorio2
        WaiterSearchButton2.Cfg02_TablaSQL = "Camareros"
        WaiterSearchButton2.Cfg03_ColumnasSQL = "Codigo,Nombre"

        WaiterSearchButton3.Cfg01_ControlEnlace = Camarero_Obligatorio3
        WaiterSearchButton3.Cfg02_TablaSQL = "Camareros"
        WaiterSearchButton3.Cfg03_ColumnasSQL = "Codigo,Nombre"

        WaiterSearchButton4.Cfg01_ControlEnlace = Camarero_Obligatorio4
        WaiterSearchButton4.Cfg02_TablaSQL = "Camareros"
        WaiterSearchButton4.Cfg03_ColumnasSQL = "Codigo,Nombre"

        WaiterSearchButton5.Cfg01_ControlEnlace = Camarero_Obligatorio5
        WaiterSearchButton5.Cfg02_TablaSQL = "Camareros"
        WaiterSearchButton5.Cfg03_ColumnasSQL = "Codigo,Nombre"

        WaiterSearchButton6.Cfg01_ControlEnlace = Camarero_Obligatorio6
        WaiterSearchButton6.Cfg02_TablaSQL = "Camareros"
        WaiterSearchButton6.Cfg03_ColumnasSQL = "Codigo,Nombre"

        WaiterSearchButton7.Cfg01_ControlEnlace = Camarero_Obligatorio7
        WaiterSearchButton7.Cfg02_TablaSQL = "Camareros"
        WaiterSearchButton7.Cfg03_ColumnasSQL = "Codigo,Nombre"

        WaiterSearchButton8.Cfg01_ControlEnlace = Camarero_Obligatorio8
        WaiterSearchButton8.Cfg02_TablaSQL = "Camareros"
        WaiterSearchButton8.Cfg03_ColumnasSQL = "Codigo,Nombre"

        WaiterSearchButton9.Cfg01_ControlEnlace = Camarero_Obligatorio9
        WaiterSearchButton9.Cfg02_TablaSQL = "Camareros"
        WaiterSearchButton9.Cfg03_ColumnasSQL = "Codigo,Nombre"


        ' The waiter labels mirror the buttons above. For example, WaiterLabel3 and
        ' WaiterSearchButton3 both point at Camarero_Obligatorio3 and both name Camareros, so a
        ' table rename must be made in both blocks.
        WaiterLabel1.Cfg01_ControlEnlace = Camarero_Obligatorio1
        WaiterLabel1.cfg02_TablaLectura = "Camareros"
        WaiterLabel1.cfg03_ColumnaLectura = "Codigo"
        WaiterLabel1.cfg04_ColumnaMostrar = "Nombre"

        WaiterLabel2.Cfg01_ControlEnlace = Camarero_Obligatorio2
        WaiterLabel2.cfg02_TablaLectura = "Camareros"
        WaiterLabel2.cfg03_ColumnaLectura = "Codigo"
        WaiterLabel2.cfg04_ColumnaMostrar = "Nombre"

        WaiterLabel3.Cfg01_ControlEnlace = Camarero_Obligatorio3
        WaiterLabel3.cfg02_TablaLectura = "Camareros"
        WaiterLabel3.cfg03_ColumnaLectura = "Codigo"
        WaiterLabel3.cfg04_ColumnaMostrar = "Nombre"

        WaiterLabel4.Cfg01_ControlEnlace = Camarero_Obligatorio4
        WaiterLabel4.cfg02_TablaLectura = "Camareros"
        WaiterLabel4.cfg03_ColumnaLectura = "Codigo"
        WaiterLabel4.cfg04_ColumnaMostrar = "Nombre"

        WaiterLabel5.Cfg01_ControlEnlace = Camarero_Obligatorio5
        WaiterLabel5.cfg02_TablaLectura = "Camareros"
        WaiterLabel5.cfg03_ColumnaLectura = "Codigo"
        WaiterLabel5.cfg04_ColumnaMostrar = "Nombre"

        WaiterLabel6.Cfg01_ControlEnlace = Camarero_Obligatorio6
        WaiterLabel6.cfg02_TablaLectura = "Camareros"
        WaiterLabel6.cfg03_ColumnaLectura = "Codigo"
        WaiterLabel6.cfg04_ColumnaMostrar = "Nombre"

        WaiterLabel7.Cfg01_ControlEnlace = Camarero_Obligatorio7
        WaiterLabel7.cfg02_TablaLectura = "Camareros"
        WaiterLabel7.cfg03_ColumnaLectura = "Codigo"
        WaiterLabel7.cfg04_ColumnaMostrar = "Nombre"

        WaiterLabel8.Cfg01_ControlEnlace = Camarero_Obligatorio8
        WaiterLabel8.cfg02_TablaLectura = "Camareros"
        WaiterLabel8.cfg03_ColumnaLectura = "Codigo"
        WaiterLabel8.cfg04_ColumnaMostrar = "Nombre"

        WaiterLabel9.Cfg01_ControlEnlace = Camarero_Obligatorio9
        WaiterLabel9.cfg02_TablaLectura = "Camareros"
        WaiterLabel9.cfg03_ColumnaLectura = "Codigo"
        WaiterLabel9.cfg04_ColumnaMostrar = "Nombre"

        ' The profile, printer and salon settings follow the same pattern on the G1_ inputs. The
        ' profile button lists Codigo,Descripcion from Perfiles_Terminal.
        ProfileSearchButton.Cfg01_ControlEnlace = G1_Num_Perfil_DepArt
        ProfileSearchButton.Cfg02_TablaSQL = "Perfiles_Terminal"
        ProfileSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' The four printer buttons all use Impresoras with Codigo,Nombre and differ only in their
        ' linked input: G1_Impresora_TicBarra, G1_Impresora_Comprobante_TicBarra,
        ' G1_Impresora_TicMesa or G1_Impresora_Comprobante_TicMesa.
        BarPrinterSearchButton.Cfg01_ControlEnlace = G1_Impresora_TicBarra
        BarPrinterSearchButton.Cfg02_TablaSQL = "Impresoras"
        BarPrinterSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        BarReceiptPrinterSearchButton.Cfg01_ControlEnlace = G1_Impresora_Comprobante_TicBarra
        BarReceiptPrinterSearchButton.Cfg02_TablaSQL = "Impresoras"
        BarReceiptPrinterSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        TablePrinterSearchButton.Cfg01_ControlEnlace = G1_Impresora_TicMesa
        TablePrinterSearchButton.Cfg02_TablaSQL = "Impresoras"
        TablePrinterSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        TableReceiptPrinterSearchButton.Cfg01_ControlEnlace = G1_Impresora_Comprobante_TicMesa
        TableReceiptPrinterSearchButton.Cfg02_TablaSQL = "Impresoras"
        TableReceiptPrinterSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' The five salon buttons, linked to G1_Salon1 through G1_Salon5, read Salones with
        ' Codigo,Descripcion rather than the Nombre column the printers use.
        SalonSearchButton1.Cfg01_ControlEnlace = G1_Salon1
        SalonSearchButton1.Cfg02_TablaSQL = "Salones"
        SalonSearchButton1.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SalonSearchButton2.Cfg01_ControlEnlace = G1_Salon2
        SalonSearchButton2.Cfg02_TablaSQL = "Salones"
        SalonSearchButton2.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SalonSearchButton3.Cfg01_ControlEnlace = G1_Salon3
        SalonSearchButton3.Cfg02_TablaSQL = "Salones"
        SalonSearchButton3.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SalonSearchButton4.Cfg01_ControlEnlace = G1_Salon4
        SalonSearchButton4.Cfg02_TablaSQL = "Salones"
        SalonSearchButton4.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SalonSearchButton5.Cfg01_ControlEnlace = G1_Salon5
        SalonSearchButton5.Cfg02_TablaSQL = "Salones"
        SalonSearchButton5.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' ProfileLabel uses the same input and table as ProfileSearchButton, matching on Codigo
        ' and showing Descripcion.
        ProfileLabel.Cfg01_ControlEnlace = G1_Num_Perfil_DepArt
        ProfileLabel.cfg02_TablaLectura = "Perfiles_Terminal"
        ProfileLabel.cfg03_ColumnaLectura = "Codigo"
        ProfileLabel.cfg04_ColumnaMostrar = "Descripcion"

        ' Each printer label reads Impresoras on Codigo, shows Nombre, and is bound to the same
        ' input as the printer button with the same role.
        BarPrinterLabel.Cfg01_ControlEnlace = G1_Impresora_TicBarra
        BarPrinterLabel.cfg02_TablaLectura = "Impresoras"
        BarPrinterLabel.cfg03_ColumnaLectura = "Codigo"
        BarPrinterLabel.cfg04_ColumnaMostrar = "Nombre"


        BarReceiptPrinterLabel.Cfg01_ControlEnlace = G1_Impresora_Comprobante_TicBarra
        BarReceiptPrinterLabel.cfg02_TablaLectura = "Impresoras"
        BarReceiptPrinterLabel.cfg03_ColumnaLectura = "Codigo"
        BarReceiptPrinterLabel.cfg04_ColumnaMostrar = "Nombre"

        TablePrinterLabel.Cfg01_ControlEnlace = G1_Impresora_TicMesa
        TablePrinterLabel.cfg02_TablaLectura = "Impresoras"
        TablePrinterLabel.cfg03_ColumnaLectura = "Codigo"
        TablePrinterLabel.cfg04_ColumnaMostrar = "Nombre"

        TableReceiptPrinterLabel.Cfg01_ControlEnlace = G1_Impresora_Comprobante_TicMesa
        TableReceiptPrinterLabel.cfg02_TablaLectura = "Impresoras"
        TableReceiptPrinterLabel.cfg03_ColumnaLectura = "Codigo"
        TableReceiptPrinterLabel.cfg04_ColumnaMostrar = "Nombre"

        ' The salon labels come last, one per salon input, each matching on Codigo in Salones and
        ' showing Descripcion. SalonLabel1 pairs with SalonSearchButton1 through G1_Salon1, and so
        ' on up to 5.
        SalonLabel1.Cfg01_ControlEnlace = G1_Salon1
        SalonLabel1.cfg02_TablaLectura = "Salones"
        SalonLabel1.cfg03_ColumnaLectura = "Codigo"
        SalonLabel1.cfg04_ColumnaMostrar = "Descripcion"

        SalonLabel2.Cfg01_ControlEnlace = G1_Salon2
        SalonLabel2.cfg02_TablaLectura = "Salones"
        SalonLabel2.cfg03_ColumnaLectura = "Codigo"
        SalonLabel2.cfg04_ColumnaMostrar = "Descripcion"

        SalonLabel3.Cfg01_ControlEnlace = G1_Salon3
        SalonLabel3.cfg02_TablaLectura = "Salones"
        SalonLabel3.cfg03_ColumnaLectura = "Codigo"
        SalonLabel3.cfg04_ColumnaMostrar = "Descripcion"

        SalonLabel4.Cfg01_ControlEnlace = G1_Salon4
        SalonLabel4.cfg02_TablaLectura = "Salones"
        SalonLabel4.cfg03_ColumnaLectura = "Codigo"
        SalonLabel4.cfg04_ColumnaMostrar = "Descripcion"

        SalonLabel5.Cfg01_ControlEnlace = G1_Salon5
        SalonLabel5.cfg02_TablaLectura = "Salones"
        SalonLabel5.cfg03_ColumnaLectura = "Codigo"
        SalonLabel5.cfg04_ColumnaMostrar = "Descripcion"

    End Sub
End Class
