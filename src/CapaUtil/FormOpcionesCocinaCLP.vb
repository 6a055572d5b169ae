' Edits kitchen print options and a print-level table through two binding sources, which callers
' fill through zOpciones and DSNiveles. The constructor builds the controls and then sets their
' translated captions. Accept commits pending edits on both sources, Cancel discards them, and
' both then close the form. The key handler marks Alt+F4 as handled.
Imports Infragistics.Win.UltraWinEditors
Imports Traducs
Public Class FormOpcionesCocinaCLP
    Inherits CapaUtil.FormBaseVisualConPie

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The translation calls must run after InitializeComponent, because they write to
        ' option-set items, labels and grid columns that it creates.
        TraducirFormulario()
        TraducirFlex()

    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Only the Alt+F4 combination is marked handled; every other key passes through untouched.
        If e.Alt And e.KeyCode = Keys.F4 Then
            e.Handled = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Get returns whatever object was last assigned to the binding source, so it holds the same
    ''' instance the caller passed in.
    ''' </summary>
    Public Property zOpciones As zClsImpresion.OpcionesCLP
        Set(ByVal value As zClsImpresion.OpcionesCLP)
            ZClsImpresion_OpcionesCLPBindingSource.DataSource = value
        End Set
        Get
            Return ZClsImpresion_OpcionesCLPBindingSource.DataSource
        End Get
    End Property

    Private Sub ButtonAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAceptar.Click
        ' EndEdit pushes values still pending in bound controls into the data objects, so the
        ' caller sees them after Close.
        ZClsImpresion_OpcionesCLPBindingSource.EndEdit()
        NivelesImpresionBindingSource.EndEdit()
        Close()
    End Sub

    Private Sub ButtonCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancelar.Click
        ' CancelEdit drops the edit in progress instead of writing it back.
        ZClsImpresion_OpcionesCLPBindingSource.CancelEdit()
        NivelesImpresionBindingSource.CancelEdit()
        Close()
    End Sub

    Public Property DSNiveles As zDsConfiguracionDisenyo
        Set(ByVal value As zDsConfiguracionDisenyo)
            NivelesImpresionBindingSource.DataSource = value
        End Set
        Get
            Return NivelesImpresionBindingSource.DataSource
        End Get
    End Property


#Region " T R A D U C T O R "

    Protected Overridable Sub TraducirFormulario()
        With UltraOptionSetImprimirCabecera
            ' Item indexes must match the designer's order and count of option items; a missing
            ' index throws.
            .Items(0).DisplayText = Traduc(11220) 'Por Comanda
            .Items(1).DisplayText = Traduc(11222) 'Por Nivel
            .Items(2).DisplayText = Traduc(11221) 'Por Línea
        End With
        With UltraOptionSetordenComentSupl
            .Items(0).DisplayText = Traduc(11214)
            .Items(1).DisplayText = Traduc(11215)
        End With
        With UltraOptionSetRojoAnulaciones
            .Items(0).DisplayText = Traduc(11223)
            .Items(1).DisplayText = Traduc(11210) 'Cabecera Rojo
            .Items(2).DisplayText = Traduc(11216)
            .Items(3).DisplayText = Traduc(11211)
        End With
        With UltraOptionSetRojoCambios
            ' Both red-marking option sets share the same four captions in the same order.
            .Items(0).DisplayText = Traduc(11223)
            .Items(1).DisplayText = Traduc(11210) 'Cabecera Rojo
            .Items(2).DisplayText = Traduc(11216)
            .Items(3).DisplayText = Traduc(11211)
        End With
        ButtonAceptar.Text = Traduc(575) 'Aceptar
        CocEspacioFinalDeDocumentoMMLabel.Text = Traduc(11209)
        GroupBox2.Text = Traduc(1158)
        GroupBox3.Text = Traduc(11212)
        ButtonCancelar.Text = Traduc(577) 'Cancelar
        GroupBox5.Text = Traduc(11213)
        Text = Traduc(11218)
        GroupBox4.Text = Traduc(11219)
        UltraOptionSetImprimirCabecera.Text = Traduc(11220) 'Por Comanda
    End Sub

    Private Sub TraducirFlex()
        Dim band As Infragistics.Win.UltraWinGrid.UltraGridBand
        band = NivelesImpresionUltraGrid.DisplayLayout.Bands(0)
        ' Columns are looked up by key in band 0, so renaming CodNivel or Descripcion in the
        ' layout breaks this lookup.
        band.Columns("CodNivel").Header.Caption = Traduc(11217)
        band.Columns("Descripcion").Header.Caption = Traduc(51)
    End Sub
#End Region

End Class
