' Connects the form's lookup helpers to its data-entry fields. Each search button gets the field
' it fills, a table and a comma-separated column list. Each associated label gets the same field
' plus a table, a key column and a column whose text it shows for the field's value. There are
' four blocks: the terminal, nine Camarero_Obligatorio fields, and three parallel groups G1, G2
' and G3, each with a template, a profile, four printer fields and five salon fields; three
' maintenance buttons then point each group's template field at GalvoniaTemplateForm. A button and
' its label connect here only through their shared Cfg01_ControlEnlace, and the numbers in control
' names do not line up, so match controls by linked field. Table and column names are plain
' strings that the compiler does not check against the database.
Partial Class ConfigGalvoniaForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Holds nothing but property assignments on the form's controls; it queries no table itself
    ''' and returns nothing.
    ''' </summary>
    Private Sub InitializeLookupControls()
        ' The terminal search lists rows already stored in Config_Galvonia, by Terminal and
        ' Descripcion, but the label below reads the name from Terminales by Codigo. A terminal
        ' code has to appear under both column names for the picked row and the shown name to
        ' agree.
        TerminalBuscar.Cfg01_ControlEnlace = Terminal
        ' Because this search lists Config_Galvonia rather than Terminales, only terminals that
        ' already have a row there are offered, even though the label can name any code found in
        ' Terminales.
        TerminalBuscar.Cfg02_TablaSQL = "Config_Galvonia"
        TerminalBuscar.Cfg03_ColumnasSQL = "Terminal,Descripcion"

        ' Descripcion is a label bound to the same Terminal field as TerminalBuscar; that shared
        ' link is the only tie between the two set up here.
        Descripcion.Cfg01_ControlEnlace = Terminal
        Descripcion.cfg02_TablaLectura = "Terminales"
        Descripcion.cfg03_ColumnaLectura = "Codigo"
        ' The lookup column is matched against the linked field's value and the shown column
        ' supplies the text; for example, if Terminal holds 5, the label shows the Descripcion of
        ' the Terminales row whose Codigo is 5.
        Descripcion.cfg04_ColumnaMostrar = "Descripcion"

        ' The nine waiter buttons all search Camareros by Codigo,Nombre, but their numbers do not
        ' follow the fields: SearchButton01 fills Camarero_Obligatorio1, SearchButton09 fills
        ' Camarero_Obligatorio2 and SearchButton02 fills Camarero_Obligatorio5.
        SearchButton01.Cfg01_ControlEnlace = Camarero_Obligatorio1
        SearchButton01.Cfg02_TablaSQL = "Camareros"
        SearchButton01.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton09.Cfg01_ControlEnlace = Camarero_Obligatorio2
        SearchButton09.Cfg02_TablaSQL = "Camareros"
        SearchButton09.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton08.Cfg01_ControlEnlace = Camarero_Obligatorio3
        SearchButton08.Cfg02_TablaSQL = "Camareros"
        SearchButton08.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton07.Cfg01_ControlEnlace = Camarero_Obligatorio4
        SearchButton07.Cfg02_TablaSQL = "Camareros"
        SearchButton07.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton02.Cfg01_ControlEnlace = Camarero_Obligatorio5
        SearchButton02.Cfg02_TablaSQL = "Camareros"
        SearchButton02.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton03.Cfg01_ControlEnlace = Camarero_Obligatorio6
        SearchButton03.Cfg02_TablaSQL = "Camareros"
        SearchButton03.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton04.Cfg01_ControlEnlace = Camarero_Obligatorio7
        SearchButton04.Cfg02_TablaSQL = "Camareros"
        SearchButton04.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton05.Cfg01_ControlEnlace = Camarero_Obligatorio8
        SearchButton05.Cfg02_TablaSQL = "Camareros"
        SearchButton05.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' The nine waiter blocks differ only in the linked field, so a change to the waiter table
        ' or its columns has to be repeated in all nine and in the nine labels below.
        SearchButton06.Cfg01_ControlEnlace = Camarero_Obligatorio9
        SearchButton06.Cfg02_TablaSQL = "Camareros"
        SearchButton06.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' Each waiter label is paired with a button above through the same field:
        ' AssociatedLabel09 goes with SearchButton01, and AssociatedLabel01 goes with
        ' SearchButton02 through Camarero_Obligatorio5.
        AssociatedLabel09.Cfg01_ControlEnlace = Camarero_Obligatorio1
        AssociatedLabel09.cfg02_TablaLectura = "Camareros"
        AssociatedLabel09.cfg03_ColumnaLectura = "Codigo"
        ' Nombre is also the second column the waiter searches list, so the name seen in the list
        ' and the name shown under the field come from the same column.
        AssociatedLabel09.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel08.Cfg01_ControlEnlace = Camarero_Obligatorio2
        AssociatedLabel08.cfg02_TablaLectura = "Camareros"
        AssociatedLabel08.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel08.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel07.Cfg01_ControlEnlace = Camarero_Obligatorio3
        AssociatedLabel07.cfg02_TablaLectura = "Camareros"
        AssociatedLabel07.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel07.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel06.Cfg01_ControlEnlace = Camarero_Obligatorio4
        AssociatedLabel06.cfg02_TablaLectura = "Camareros"
        AssociatedLabel06.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel06.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel01.Cfg01_ControlEnlace = Camarero_Obligatorio5
        AssociatedLabel01.cfg02_TablaLectura = "Camareros"
        AssociatedLabel01.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel01.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel02.Cfg01_ControlEnlace = Camarero_Obligatorio6
        AssociatedLabel02.cfg02_TablaLectura = "Camareros"
        AssociatedLabel02.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel02.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel03.Cfg01_ControlEnlace = Camarero_Obligatorio7
        AssociatedLabel03.cfg02_TablaLectura = "Camareros"
        AssociatedLabel03.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel03.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel04.Cfg01_ControlEnlace = Camarero_Obligatorio8
        AssociatedLabel04.cfg02_TablaLectura = "Camareros"
        AssociatedLabel04.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel04.cfg04_ColumnaMostrar = "Nombre"

        ' After this block each Camarero_Obligatorio field from 1 to 9 has exactly one search
        ' button and one label.
        AssociatedLabel05.Cfg01_ControlEnlace = Camarero_Obligatorio9
        AssociatedLabel05.cfg02_TablaLectura = "Camareros"
        AssociatedLabel05.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel05.cfg04_ColumnaMostrar = "Nombre"


        ' Group G1 starts here; G2 and G3 below bind the same eleven kinds of field to the same
        ' tables and columns, differing only in the G prefix of the fields and in control names.
        SearchButton11.Cfg01_ControlEnlace = G1_Num_Plantilla
        SearchButton11.Cfg02_TablaSQL = "Plantilla_Galvonia"
        SearchButton11.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' The profile search and AssociatedLabel11 both use Perfiles_Terminal with Codigo as key,
        ' so renaming that table or column means changing both.
        SearchButton10.Cfg01_ControlEnlace = G1_Num_Perfil_DepArt
        SearchButton10.Cfg02_TablaSQL = "Perfiles_Terminal"
        SearchButton10.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' The four printer fields, a TicBarra pair and a TicMesa pair, each with a Comprobante
        ' variant, all search Impresoras by Codigo,Nombre; nothing here stops two of them from
        ' holding the same printer code.
        SearchButton12.Cfg01_ControlEnlace = G1_Impresora_TicBarra
        SearchButton12.Cfg02_TablaSQL = "Impresoras"
        SearchButton12.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton13.Cfg01_ControlEnlace = G1_Impresora_Comprobante_TicBarra
        SearchButton13.Cfg02_TablaSQL = "Impresoras"
        SearchButton13.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' G1 button numbers run 11, 10, 12, 13, 19, 20, 14, 16, 15, 18, 17 down the field list, so
        ' a button's number does not tell which field it fills.
        SearchButton19.Cfg01_ControlEnlace = G1_Impresora_TicMesa
        SearchButton19.Cfg02_TablaSQL = "Impresoras"
        SearchButton19.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton20.Cfg01_ControlEnlace = G1_Impresora_Comprobante_TicMesa
        SearchButton20.Cfg02_TablaSQL = "Impresoras"
        SearchButton20.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' Each of the five salon slots searches Salones independently; nothing set up here keeps
        ' one salon code from being chosen in two slots.
        SearchButton14.Cfg01_ControlEnlace = G1_Salon1
        SearchButton14.Cfg02_TablaSQL = "Salones"
        SearchButton14.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton16.Cfg01_ControlEnlace = G1_Salon2
        SearchButton16.Cfg02_TablaSQL = "Salones"
        SearchButton16.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton15.Cfg01_ControlEnlace = G1_Salon3
        SearchButton15.Cfg02_TablaSQL = "Salones"
        SearchButton15.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton18.Cfg01_ControlEnlace = G1_Salon4
        SearchButton18.Cfg02_TablaSQL = "Salones"
        SearchButton18.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton17.Cfg01_ControlEnlace = G1_Salon5
        SearchButton17.Cfg02_TablaSQL = "Salones"
        SearchButton17.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' G1 labels each share a field with one G1 button; for example, G1_Num_Plantilla is filled
        ' by SearchButton11 and named by AssociatedLabel12, both against Plantilla_Galvonia.
        AssociatedLabel12.Cfg01_ControlEnlace = G1_Num_Plantilla
        AssociatedLabel12.cfg02_TablaLectura = "Plantilla_Galvonia"
        AssociatedLabel12.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel12.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel11.Cfg01_ControlEnlace = G1_Num_Perfil_DepArt
        AssociatedLabel11.cfg02_TablaLectura = "Perfiles_Terminal"
        AssociatedLabel11.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel11.cfg04_ColumnaMostrar = "Descripcion"

        ' Printer labels show Nombre while template, profile and salon labels show Descripcion,
        ' matching the second column each paired search lists.
        AssociatedLabel13.Cfg01_ControlEnlace = G1_Impresora_TicBarra
        AssociatedLabel13.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel13.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel13.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel14.Cfg01_ControlEnlace = G1_Impresora_Comprobante_TicBarra
        AssociatedLabel14.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel14.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel14.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel20.Cfg01_ControlEnlace = G1_Impresora_TicMesa
        AssociatedLabel20.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel20.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel20.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel21.Cfg01_ControlEnlace = G1_Impresora_Comprobante_TicMesa
        AssociatedLabel21.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel21.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel21.cfg04_ColumnaMostrar = "Nombre"

        ' Salon labels are shuffled like the buttons: AssociatedLabel15 names G1_Salon1,
        ' AssociatedLabel17 names G1_Salon2 and AssociatedLabel16 names G1_Salon3.
        AssociatedLabel15.Cfg01_ControlEnlace = G1_Salon1
        AssociatedLabel15.cfg02_TablaLectura = "Salones"
        AssociatedLabel15.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel15.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel17.Cfg01_ControlEnlace = G1_Salon2
        AssociatedLabel17.cfg02_TablaLectura = "Salones"
        AssociatedLabel17.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel17.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel16.Cfg01_ControlEnlace = G1_Salon3
        AssociatedLabel16.cfg02_TablaLectura = "Salones"
        AssociatedLabel16.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel16.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel19.Cfg01_ControlEnlace = G1_Salon4
        AssociatedLabel19.cfg02_TablaLectura = "Salones"
        AssociatedLabel19.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel19.cfg04_ColumnaMostrar = "Descripcion"

        ' With this label, every G1 field has exactly one search button and one label.
        AssociatedLabel18.Cfg01_ControlEnlace = G1_Salon5
        AssociatedLabel18.cfg02_TablaLectura = "Salones"
        AssociatedLabel18.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel18.cfg04_ColumnaMostrar = "Descripcion"


        ' G2 buttons count down from SearchButton8 to SearchButton1, then 23, 22, 21;
        ' SearchButton8 and the others are separate controls from the zero-padded SearchButton08
        ' and the like above, which fill waiter fields.
        SearchButton8.Cfg01_ControlEnlace = G2_Num_Plantilla
        SearchButton8.Cfg02_TablaSQL = "Plantilla_Galvonia"
        SearchButton8.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton7.Cfg01_ControlEnlace = G2_Num_Perfil_DepArt
        SearchButton7.Cfg02_TablaSQL = "Perfiles_Terminal"
        SearchButton7.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton6.Cfg01_ControlEnlace = G2_Impresora_TicBarra
        SearchButton6.Cfg02_TablaSQL = "Impresoras"
        SearchButton6.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton5.Cfg01_ControlEnlace = G2_Impresora_Comprobante_TicBarra
        SearchButton5.Cfg02_TablaSQL = "Impresoras"
        SearchButton5.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton4.Cfg01_ControlEnlace = G2_Impresora_TicMesa
        SearchButton4.Cfg02_TablaSQL = "Impresoras"
        SearchButton4.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton3.Cfg01_ControlEnlace = G2_Impresora_Comprobante_TicMesa
        SearchButton3.Cfg02_TablaSQL = "Impresoras"
        SearchButton3.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' G2_Salon1 is filled by SearchButton2 and G2_Salon2 by SearchButton1, the reverse of
        ' their number order.
        SearchButton2.Cfg01_ControlEnlace = G2_Salon1
        SearchButton2.Cfg02_TablaSQL = "Salones"
        SearchButton2.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton1.Cfg01_ControlEnlace = G2_Salon2
        SearchButton1.Cfg02_TablaSQL = "Salones"
        SearchButton1.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton23.Cfg01_ControlEnlace = G2_Salon3
        SearchButton23.Cfg02_TablaSQL = "Salones"
        SearchButton23.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton22.Cfg01_ControlEnlace = G2_Salon4
        SearchButton22.Cfg02_TablaSQL = "Salones"
        SearchButton22.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton21.Cfg01_ControlEnlace = G2_Salon5
        SearchButton21.Cfg02_TablaSQL = "Salones"
        SearchButton21.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' G2 labels run from AssociatedLabel7 down to AssociatedLabel1, then 25 to 22;
        ' AssociatedLabel7 is not AssociatedLabel07, which names Camarero_Obligatorio3.
        AssociatedLabel7.Cfg01_ControlEnlace = G2_Num_Plantilla
        AssociatedLabel7.cfg02_TablaLectura = "Plantilla_Galvonia"
        AssociatedLabel7.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel7.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel6.Cfg01_ControlEnlace = G2_Num_Perfil_DepArt
        AssociatedLabel6.cfg02_TablaLectura = "Perfiles_Terminal"
        AssociatedLabel6.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel6.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel5.Cfg01_ControlEnlace = G2_Impresora_TicBarra
        AssociatedLabel5.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel5.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel5.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel4.Cfg01_ControlEnlace = G2_Impresora_Comprobante_TicBarra
        AssociatedLabel4.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel4.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel4.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel3.Cfg01_ControlEnlace = G2_Impresora_TicMesa
        AssociatedLabel3.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel3.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel3.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel2.Cfg01_ControlEnlace = G2_Impresora_Comprobante_TicMesa
        AssociatedLabel2.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel2.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel2.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel1.Cfg01_ControlEnlace = G2_Salon1
        AssociatedLabel1.cfg02_TablaLectura = "Salones"
        AssociatedLabel1.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel1.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel25.Cfg01_ControlEnlace = G2_Salon2
        AssociatedLabel25.cfg02_TablaLectura = "Salones"
        AssociatedLabel25.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel25.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel24.Cfg01_ControlEnlace = G2_Salon3
        AssociatedLabel24.cfg02_TablaLectura = "Salones"
        AssociatedLabel24.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel24.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel23.Cfg01_ControlEnlace = G2_Salon4
        AssociatedLabel23.cfg02_TablaLectura = "Salones"
        AssociatedLabel23.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel23.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel22.Cfg01_ControlEnlace = G2_Salon5
        AssociatedLabel22.cfg02_TablaLectura = "Salones"
        AssociatedLabel22.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel22.cfg04_ColumnaMostrar = "Descripcion"


        ' G3 buttons are SearchButton182 to SearchButton132, the unnumbered SearchButton, then
        ' SearchButton122 to SearchButton102 and SearchButton9; SearchButton9 is distinct from
        ' SearchButton09, which fills a waiter field.
        SearchButton182.Cfg01_ControlEnlace = G3_Num_Plantilla
        SearchButton182.Cfg02_TablaSQL = "Plantilla_Galvonia"
        SearchButton182.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton172.Cfg01_ControlEnlace = G3_Num_Perfil_DepArt
        SearchButton172.Cfg02_TablaSQL = "Perfiles_Terminal"
        SearchButton172.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton162.Cfg01_ControlEnlace = G3_Impresora_TicBarra
        SearchButton162.Cfg02_TablaSQL = "Impresoras"
        SearchButton162.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton152.Cfg01_ControlEnlace = G3_Impresora_Comprobante_TicBarra
        SearchButton152.Cfg02_TablaSQL = "Impresoras"
        SearchButton152.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton142.Cfg01_ControlEnlace = G3_Impresora_TicMesa
        SearchButton142.Cfg02_TablaSQL = "Impresoras"
        SearchButton142.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton132.Cfg01_ControlEnlace = G3_Impresora_Comprobante_TicMesa
        SearchButton132.Cfg02_TablaSQL = "Impresoras"
        SearchButton132.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' The unnumbered SearchButton fills G3_Salon1, and its paired label is AssociatedLabel122.
        SearchButton.Cfg01_ControlEnlace = G3_Salon1
        SearchButton.Cfg02_TablaSQL = "Salones"
        SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton122.Cfg01_ControlEnlace = G3_Salon2
        SearchButton122.Cfg02_TablaSQL = "Salones"
        SearchButton122.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton112.Cfg01_ControlEnlace = G3_Salon3
        SearchButton112.Cfg02_TablaSQL = "Salones"
        SearchButton112.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton102.Cfg01_ControlEnlace = G3_Salon4
        SearchButton102.Cfg02_TablaSQL = "Salones"
        SearchButton102.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton9.Cfg01_ControlEnlace = G3_Salon5
        SearchButton9.Cfg02_TablaSQL = "Salones"
        SearchButton9.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' G3 labels run AssociatedLabel182 to AssociatedLabel102 for the first nine fields, then
        ' AssociatedLabel9 and AssociatedLabel8 for the last two salons, distinct from the waiter
        ' labels AssociatedLabel09 and AssociatedLabel08.
        AssociatedLabel182.Cfg01_ControlEnlace = G3_Num_Plantilla
        AssociatedLabel182.cfg02_TablaLectura = "Plantilla_Galvonia"
        AssociatedLabel182.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel182.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel172.Cfg01_ControlEnlace = G3_Num_Perfil_DepArt
        AssociatedLabel172.cfg02_TablaLectura = "Perfiles_Terminal"
        AssociatedLabel172.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel172.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel162.Cfg01_ControlEnlace = G3_Impresora_TicBarra
        AssociatedLabel162.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel162.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel162.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel152.Cfg01_ControlEnlace = G3_Impresora_Comprobante_TicBarra
        AssociatedLabel152.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel152.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel152.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel142.Cfg01_ControlEnlace = G3_Impresora_TicMesa
        AssociatedLabel142.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel142.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel142.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel132.Cfg01_ControlEnlace = G3_Impresora_Comprobante_TicMesa
        AssociatedLabel132.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel132.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel132.cfg04_ColumnaMostrar = "Nombre"

        ' Labels and buttons are offset in G3's salon rows: AssociatedLabel122 names G3_Salon1
        ' while SearchButton122 fills G3_Salon2, so equal numbers here do not mark a pair.
        AssociatedLabel122.Cfg01_ControlEnlace = G3_Salon1
        AssociatedLabel122.cfg02_TablaLectura = "Salones"
        AssociatedLabel122.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel122.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel112.Cfg01_ControlEnlace = G3_Salon2
        AssociatedLabel112.cfg02_TablaLectura = "Salones"
        AssociatedLabel112.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel112.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel102.Cfg01_ControlEnlace = G3_Salon3
        AssociatedLabel102.cfg02_TablaLectura = "Salones"
        AssociatedLabel102.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel102.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel9.Cfg01_ControlEnlace = G3_Salon4
        AssociatedLabel9.cfg02_TablaLectura = "Salones"
        AssociatedLabel9.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel9.cfg04_ColumnaMostrar = "Descripcion"

        ' With this label the three groups hold identical bindings, and they stay parallel only if
        ' a change to one group is repeated in the other two.
        AssociatedLabel8.Cfg01_ControlEnlace = G3_Salon5
        AssociatedLabel8.cfg02_TablaLectura = "Salones"
        AssociatedLabel8.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel8.cfg04_ColumnaMostrar = "Descripcion"


        ' Only the three template fields get a maintenance button in this method; no printer,
        ' salon, profile or waiter field has one.
        MtoButton1.Cfg01_ControlEnlace = G1_Num_Plantilla
        ' Cfg02_FormMto takes a Type from GetType, not a form instance, so each button is handed
        ' the GalvoniaTemplateForm class.
        MtoButton1.Cfg02_FormMto = GetType(GalvoniaTemplateForm)

        MtoButton2.Cfg01_ControlEnlace = G2_Num_Plantilla
        MtoButton2.Cfg02_FormMto = GetType(GalvoniaTemplateForm)

        ' G3 gets the same form type as G1 and G2, in line with all three template fields being
        ' searched and named from the one Plantilla_Galvonia table.
        MtoButton3.Cfg01_ControlEnlace = G3_Num_Plantilla
        MtoButton3.Cfg02_FormMto = GetType(GalvoniaTemplateForm)
    End Sub
End Class
