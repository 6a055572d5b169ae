' Fills the form's two design list boxes and its title according to the numeric design type.
' FillDesignLists clears both lists and then, for the one type matched, sets TitleLabel and calls
' a LoadDesigns overload once or twice. The overload taking an enumMascaraNombreDisenyo mask reads
' saved design names for that mask. The overload taking a string pattern lists matching files in
' the designs folder. Types that fill only MatricialList also set singleList.
Imports CapaRecursos
Imports CapaUtil
Imports CapaDatos.TablaManip
Imports CapaUtil.zModImpresionDeclaracions
Imports Traducs.Traducs

Partial Public Class DesignSelectionForm
    Inherits FormBaseVisualConPie
    Private selectedDesign As String
    ''' <summary>
    ''' Selects the branch in FillDesignLists. It is a Decimal compared against whole-number
    ''' literals, so a value such as 3.5 matches no branch.
    ''' </summary>
    Private designType As Decimal
    Private accepted As Boolean
    ''' <summary>
    ''' Set to True by every branch that loads only MatricialList. FillDesignLists never sets it
    ''' back to False, so a True value survives a later call made with a two-list type.
    ''' </summary>
    Private singleList As Boolean
    Private designFolder As String

    ''' <summary>
    ''' Each If is independent rather than ElseIf. Because designType holds one value, at most one
    ''' block runs. A type with no block, such as 0 or 31, leaves both lists empty and keeps
    ''' whatever title TitleLabel already showed.
    ''' </summary>
    Private Sub FillDesignLists()
        ' Both lists are cleared first so that calling again for another type does not append to
        ' the previous entries.
        MatricialList.Items.Clear()
        DriverList.Items.Clear()
        ' Types 1, 2 and 6 share the same pair of masks. Only the title differs, and it depends on
        ' the configuration check below.
        If designType = 1 Or designType = 2 Or designType = 6 Then
            ' This is the only branch whose title depends on application configuration rather than
            ' on designType alone.
            If AppConfiguration.UseStandardReportFormat() Then
                TitleLabel.Text = Traduc(5637)
            Else
                TitleLabel.Text = Traduc(5638)
            End If
            ' In two-list types, MatricialList receives the first mask's names and DriverList the
            ' second mask's names.
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosCabeceraGrid)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyosLineasGrid)
        End If
        If designType = 3 Then
            TitleLabel.Text = Traduc(5642)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosFsif)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyosFsff)
        End If
        If designType = 4 Then
            TitleLabel.Text = Traduc(5641)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosFaif)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyosFaff)
        End If
        If designType = 5 Then
            TitleLabel.Text = Traduc(5644)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosTickPedidosManipulador)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyosTickPedManipuladorCocina)
        End If
        If designType = 7 Then
            TitleLabel.Text = Traduc(11236)
            ' Type 7 is the only type that lists files by name pattern instead of through a mask.
            ' Its entries therefore come from the files present in the designs folder rather than
            ' from the saved-design list.
            singleList = True
            LoadDesigns(MatricialList, "SALON*.DIS")
        End If
        If designType = 8 Then
            TitleLabel.Text = Traduc(5643)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoFacturasClientesCab)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyoFacturasClientesColumna)
        End If
        If designType = 9 Then
            TitleLabel.Text = Traduc(11237)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoFacturasClientesCabArts)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyoFacturasClientesColumnaArts)
        End If
        If designType = 10 Then
            TitleLabel.Text = Traduc(5589)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoNotasEntrada)
        End If
        If designType = 11 Then
            TitleLabel.Text = Traduc(459)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosReparto)
        End If
        If designType = 12 Then
            TitleLabel.Text = Traduc(56)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoFactura)
        End If
        If designType = 13 Then
            TitleLabel.Text = Traduc(388)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoTKFactura)
        End If
        If designType = 14 Then
            TitleLabel.Text = Traduc(8519)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosInformeTPV)
        End If
        If designType = 15 Then
            TitleLabel.Text = Traduc(11241)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosMovCaja)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyosMovCajaEstandar)
        End If
        If designType = 16 Then
            TitleLabel.Text = Traduc(431)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyos)
        End If
        If designType = 17 Then
            TitleLabel.Text = Traduc(17)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosCliente)
        End If
        If designType = 18 Then
            TitleLabel.Text = Traduc(11242)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosProveedor)
        End If
        If designType = 19 Then
            TitleLabel.Text = Traduc(11244)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosPrf)
        End If
        If designType = 20 Then
            TitleLabel.Text = Traduc(11245)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosNveh)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyosCveh)
        End If
        If designType = 21 Then
            TitleLabel.Text = Traduc(1474)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosHistoricos)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyosHistoricosformat)
        End If
        If designType = 22 Then
            TitleLabel.Text = Traduc(2869)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosMenuMod)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyosMenuModformat)
        End If
        If designType = 23 Then
            TitleLabel.Text = Traduc(13869)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyosPTR)
        End If
        If designType = 24 Then
            TitleLabel.Text = Traduc(14938)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoCliCatalogo)
        End If
        If designType = 25 Then
            ' The translated title is shown in upper case for this type only.
            TitleLabel.Text = Traduc(2886).ToUpper
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoRegaloridFormat)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyoRegaloridColFormat)
        End If
        If designType = 26 Then
            TitleLabel.Text = Traduc(17775)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoADSFormat)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyoADSColFormat)
        End If
        If designType = 27 Then
            TitleLabel.Text = Traduc(17776)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoAPFormat)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyoAPColFormat)
        End If
        If designType = 28 Then
            TitleLabel.Text = Traduc(17777)
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoEstrategyformat)
            LoadDesigns(DriverList, enumMascaraNombreDisenyo.disenyoEstrategyColFormat)
        End If
        If designType = 29 Then
            TitleLabel.Text = Traduc(22472)
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoRuleta)
        End If
        If designType = 30 Then
            ' Unlike every other branch, this title is a fixed literal and is not passed through
            ' Traduc.
            TitleLabel.Text = "Presupuestos TPV"
            singleList = True
            LoadDesigns(MatricialList, enumMascaraNombreDisenyo.disenyoPresupuestosTPV)
        End If

    End Sub

    ''' <summary>
    ''' Adds to Lista the names of the saved designs of the mask's group; a mask the design
    ''' selector holds no entry for has no saved designs.
    ''' </summary>
    Private Sub LoadDesigns(ByVal Lista As ListBox, ByVal Mascara As enumMascaraNombreDisenyo)
        ' The check compares the mask's string form with a fixed marker. When they match, the list
        ' is left untouched, so the caller's earlier Clear leaves it empty.
        If StrMascaraNombreDisenyo(Mascara) = "TIPODISEÑONOVALIDO" Then Exit Sub
        ' Names are added in the order ListaNombresDisenyosGuardados returns them, with no sorting
        ' or duplicate filtering here.
        For Each Nombre As String In ListaNombresDisenyosGuardados(Mascara)
            Lista.Items.Add(Nombre)
        Next
    End Sub

    ''' <summary>
    ''' Adds to Lista the names, without extension, of the design files matching the pattern.
    ''' </summary>
    Private Sub LoadDesigns(ByVal Lista As ListBox, ByVal Patron As String)
        ' The search covers only the top level of the designs folder, so matching files in
        ' subfolders are not listed. Files are read through the remote file system object rather
        ' than directly through System.IO.
        For Each Fichero As String In zClsAplicacion.RemoteFileSystem().GetFilesIO(zClsAplicacion.Rutas.Disenyos, Patron, IO.SearchOption.TopDirectoryOnly)
            ' Only the extension is removed. For example, a returned path ending in SALON2.DIS
            ' adds the entry SALON2.
            Lista.Items.Add(IO.Path.GetFileNameWithoutExtension(Fichero))
        Next
    End Sub

End Class
