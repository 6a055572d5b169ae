Option Strict Off
Option Explicit On

Namespace DsFacturasGestionTableAdapters
    
    Partial Public Class FacturasVenta_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_GestionConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Serie, Num_Factura, Fecha_Factura, Codigo_Cliente, Forma_Pago, Porce"& _
                "n_Iva1, Porcen_Rec1, Base1, Impor_Iva1, Impor_Rec1, Porcen_Iva2, Porcen_Rec2, B"& _
                "ase2, Impor_Iva2, Impor_Rec2, Porcen_Iva3, Porcen_Rec3, Base3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         Impor_Iva3, Impor_Rec3, Porcen_Iva4, Porcen_Rec4, Base4"& _
                ", Impor_Iva4, Impor_Rec4, Porcen_Iva5, Porcen_Rec5, Base5, Impor_Iva5, Impor_Re"& _
                "c5, Total_Bases, Total_Base_Antes_Dto, Total_Ivas, Total_Rec, Total_Factura, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         Nombre_Fiscal, Nombre_Comercial, Direccion1_Cliente, Direc"& _
                "cion2_Cliente, CP_Cliente, Poblacion_Cliente, Provincia_Cliente, Direccion1_Envi"& _
                "o, Direccion2_Envio, CP_Envio, Poblacion_Envio, Provincia_Envio, EMail_Envio, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         Total_Punto_Verde, Porcen_Dto, Importe_Dto, Porcen_Reten_Fiscal"& _
                ", Base_Reten_Fiscal, Importe_Reten_Fiscal, Porcen_Reten_Comercial, Base_Reten_Co"& _
                "mercial, Importe_Reten_Comercial, Total_A_Liquidar, Inicio_Cta_IBAN, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         Cuenta_Corriente, Cobros_Total_Pagado, Cobros_Total_Pendiente, "& _
                "Tipo_Remesa, Importe_Dto_ProntoPago, Importe_Financiacion, Porcen_Dto_ProntoPago"& _
                ", Porcen_Financiacion, Base_Dto_ProntoPago, Base_Financiacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         Nif_Cliente, Enviado_Comunicaciones, Recibido_Comunicaciones, Es"& _
                "_FraRectificada, Fra_Rectidicada_Serie, Fra_Rectificada_Concepto1, Fra_Rectifica"& _
                "da_Concepto2, Fra_Rectificada_Concepto3, Fra_Rectificada_Fecha, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         Fra_Rectificada_Importe, Fra_Rectificada_NumFactura, CP_Delegacio"& _
                "n, Delegacion, Direccion1_Delegacion, Direccion2_Delegacion, EMail_Delegacion, No"& _
                "mbre_Delegacion, Poblacion_Delegacion, Provincia_Delegacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         E_Mail, Fax, Fax_Delegacion, Fax_Envio, Telefono1, Telefono1_Del"& _
                "egacion, Telefono1_Envio, Telefono2, Telefono2_Delegacion, Telefono2_Envio, Tele"& _
                "fonoMovil, TelefonoMovil_Delegacion, TelefonoMovil_Envio, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         TipoDocumento_Cliente, ControlFiscalIdentificativo, ControlFiscalQ"& _
                "R, ControlFiscalIdentificativo1, ControlFiscalIdentificativo2, Num_Impresiones, "& _
                "Enviado_WebLink, CodigoPaisResidencia_Cliente, VendedorNIF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         Fecha_Sistema, Fecha_Operacion, Nombre_Fiscal_Largo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FacturasVenta"& _
                "_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As DsFacturasGestion.FacturasVenta_CabeceraDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As DsFacturasGestion.FacturasVenta_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFacturasGestion.FacturasVenta_CabeceraDataTable = New DsFacturasGestion.FacturasVenta_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As DsFacturasGestion.FacturasVenta_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As DsFacturasGestion) As Integer
            Return Me.Adapter.Update(dataSet, "FacturasVenta_Cabecera")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Fecha_Factura As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Forma_Pago As Decimal, ByVal Original_Porcen_Iva1 As Decimal, ByVal Original_Porcen_Rec1 As Decimal, ByVal Original_Base1 As Decimal, ByVal Original_Impor_Iva1 As Decimal, ByVal Original_Impor_Rec1 As Decimal, ByVal Original_Porcen_Iva2 As Decimal, ByVal Original_Porcen_Rec2 As Decimal, ByVal Original_Base2 As Decimal, ByVal Original_Impor_Iva2 As Decimal, ByVal Original_Impor_Rec2 As Decimal, ByVal Original_Porcen_Iva3 As Decimal, ByVal Original_Porcen_Rec3 As Decimal, ByVal Original_Base3 As Decimal, ByVal Original_Impor_Iva3 As Decimal, ByVal Original_Impor_Rec3 As Decimal, ByVal Original_Porcen_Iva4 As Decimal, ByVal Original_Porcen_Rec4 As Decimal, ByVal Original_Base4 As Decimal, ByVal Original_Impor_Iva4 As Decimal, ByVal Original_Impor_Rec4 As Decimal, ByVal Original_Porcen_Iva5 As Decimal, ByVal Original_Porcen_Rec5 As Decimal, ByVal Original_Base5 As Decimal, ByVal Original_Impor_Iva5 As Decimal, ByVal Original_Impor_Rec5 As Decimal, ByVal Original_Total_Bases As Decimal, ByVal Original_Total_Base_Antes_Dto As Decimal, ByVal Original_Total_Ivas As Decimal, ByVal Original_Total_Rec As Decimal, ByVal Original_Total_Factura As Decimal, ByVal Original_Nombre_Fiscal As String, ByVal Original_Nombre_Comercial As String, ByVal Original_Direccion1_Cliente As String, ByVal Original_Direccion2_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_Provincia_Cliente As String, ByVal Original_Direccion1_Envio As String, ByVal Original_Direccion2_Envio As String, ByVal Original_CP_Envio As String, ByVal Original_Poblacion_Envio As String, ByVal Original_Provincia_Envio As String, ByVal Original_EMail_Envio As String, ByVal Original_Total_Punto_Verde As Decimal, ByVal Original_Porcen_Dto As Decimal, ByVal Original_Importe_Dto As Decimal, ByVal Original_Porcen_Reten_Fiscal As Decimal, ByVal Original_Base_Reten_Fiscal As Decimal, ByVal Original_Importe_Reten_Fiscal As Decimal, ByVal Original_Porcen_Reten_Comercial As Decimal, ByVal Original_Base_Reten_Comercial As Decimal, ByVal Original_Importe_Reten_Comercial As Decimal, ByVal Original_Total_A_Liquidar As Decimal, ByVal Original_Inicio_Cta_IBAN As String, ByVal Original_Cuenta_Corriente As String, ByVal Original_Cobros_Total_Pagado As Decimal, ByVal Original_Cobros_Total_Pendiente As Decimal, ByVal Original_Tipo_Remesa As Decimal, ByVal Original_Importe_Dto_ProntoPago As Decimal, ByVal Original_Importe_Financiacion As Decimal, ByVal Original_Porcen_Dto_ProntoPago As Decimal, ByVal Original_Porcen_Financiacion As Decimal, ByVal Original_Base_Dto_ProntoPago As Decimal, ByVal Original_Base_Financiacion As Decimal, ByVal Original_Nif_Cliente As String, ByVal Original_Enviado_Comunicaciones As Boolean, ByVal Original_Recibido_Comunicaciones As Boolean, ByVal Original_Es_FraRectificada As Boolean, ByVal Original_Fra_Rectidicada_Serie As String, ByVal Original_Fra_Rectificada_Concepto1 As String, ByVal Original_Fra_Rectificada_Concepto2 As String, ByVal Original_Fra_Rectificada_Concepto3 As String, ByVal Original_Fra_Rectificada_Fecha As Date, ByVal Original_Fra_Rectificada_Importe As Decimal, ByVal Original_Fra_Rectificada_NumFactura As Decimal, ByVal Original_CP_Delegacion As String, ByVal Original_Delegacion As Decimal, ByVal Original_Direccion1_Delegacion As String, ByVal Original_Direccion2_Delegacion As String, ByVal Original_EMail_Delegacion As String, ByVal Original_Nombre_Delegacion As String, ByVal Original_Poblacion_Delegacion As String, ByVal Original_Provincia_Delegacion As String, ByVal Original_E_Mail As String, ByVal Original_Fax As String, ByVal Original_Fax_Delegacion As String, ByVal Original_Fax_Envio As String, ByVal Original_Telefono1 As String, ByVal Original_Telefono1_Delegacion As String, ByVal Original_Telefono1_Envio As String, ByVal Original_Telefono2 As String, ByVal Original_Telefono2_Delegacion As String, ByVal Original_Telefono2_Envio As String, ByVal Original_TelefonoMovil As String, ByVal Original_TelefonoMovil_Delegacion As String, ByVal Original_TelefonoMovil_Envio As String, ByVal Original_TipoDocumento_Cliente As Decimal, ByVal Original_ControlFiscalIdentificativo As String, ByVal Original_ControlFiscalQR As String, ByVal Original_ControlFiscalIdentificativo1 As String, ByVal Original_ControlFiscalIdentificativo2 As String, ByVal Original_Num_Impresiones As Decimal, ByVal Original_Enviado_WebLink As Boolean, ByVal Original_CodigoPaisResidencia_Cliente As Integer, ByVal Original_VendedorNIF As String, ByVal Original_Fecha_Sistema As Date, ByVal Original_Fecha_Operacion As Date, ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Num_Factura,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Fecha_Factura,Date)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Porcen_Iva1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Porcen_Rec1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Base1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Impor_Iva1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Impor_Rec1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Porcen_Iva2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Porcen_Rec2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Base2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Impor_Iva2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Impor_Rec2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Porcen_Iva3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Porcen_Rec3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Base3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Impor_Iva3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Impor_Rec3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Porcen_Iva4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Porcen_Rec4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Base4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Impor_Iva4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Impor_Rec4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Porcen_Iva5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Porcen_Rec5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Base5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Impor_Iva5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Impor_Rec5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Total_Bases,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Total_Base_Antes_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Total_Ivas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Total_Rec,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Total_Factura,Decimal)
            If (Original_Nombre_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal")
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Nombre_Fiscal,String)
            End If
            If (Original_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Comercial")
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Nombre_Comercial,String)
            End If
            If (Original_Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Direccion1_Cliente,String)
            End If
            If (Original_Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Direccion2_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Provincia_Cliente,String)
            End If
            If (Original_Direccion1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Direccion1_Envio,String)
            End If
            If (Original_Direccion2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Direccion2_Envio,String)
            End If
            If (Original_CP_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_CP_Envio,String)
            End If
            If (Original_Poblacion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Poblacion_Envio,String)
            End If
            If (Original_Provincia_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Provincia_Envio,String)
            End If
            If (Original_EMail_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_EMail_Envio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Total_Punto_Verde,Decimal)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Porcen_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Importe_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Porcen_Reten_Fiscal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Base_Reten_Fiscal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Importe_Reten_Fiscal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Porcen_Reten_Comercial,Decimal)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Base_Reten_Comercial,Decimal)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Importe_Reten_Comercial,Decimal)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Total_A_Liquidar,Decimal)
            If (Original_Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicio_Cta_IBAN")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Inicio_Cta_IBAN,String)
            End If
            If (Original_Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_Corriente")
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Cuenta_Corriente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Cobros_Total_Pagado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Cobros_Total_Pendiente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Tipo_Remesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_Importe_Dto_ProntoPago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_Importe_Financiacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Porcen_Dto_ProntoPago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Porcen_Financiacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Base_Dto_ProntoPago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Base_Financiacion,Decimal)
            If (Original_Nif_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Nif_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Enviado_Comunicaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Recibido_Comunicaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_Es_FraRectificada,Boolean)
            If (Original_Fra_Rectidicada_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectidicada_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Fra_Rectidicada_Serie,String)
            End If
            If (Original_Fra_Rectificada_Concepto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectificada_Concepto1")
            Else
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_Fra_Rectificada_Concepto1,String)
            End If
            If (Original_Fra_Rectificada_Concepto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectificada_Concepto2")
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_Fra_Rectificada_Concepto2,String)
            End If
            If (Original_Fra_Rectificada_Concepto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectificada_Concepto3")
            Else
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Fra_Rectificada_Concepto3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_Fra_Rectificada_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_Fra_Rectificada_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_Fra_Rectificada_NumFactura,Decimal)
            If (Original_CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_CP_Delegacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_Delegacion,Decimal)
            If (Original_Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_Direccion1_Delegacion,String)
            End If
            If (Original_Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_Direccion2_Delegacion,String)
            End If
            If (Original_EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_EMail_Delegacion,String)
            End If
            If (Original_Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_Nombre_Delegacion,String)
            End If
            If (Original_Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_Poblacion_Delegacion,String)
            End If
            If (Original_Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_Provincia_Delegacion,String)
            End If
            If (Original_E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_E_Mail")
            Else
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_E_Mail,String)
            End If
            If (Original_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax")
            Else
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_Fax,String)
            End If
            If (Original_Fax_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_Fax_Delegacion,String)
            End If
            If (Original_Fax_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_Fax_Envio,String)
            End If
            If (Original_Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1")
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_Telefono1,String)
            End If
            If (Original_Telefono1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_Telefono1_Delegacion,String)
            End If
            If (Original_Telefono1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_Telefono1_Envio,String)
            End If
            If (Original_Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2")
            Else
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_Telefono2,String)
            End If
            If (Original_Telefono2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_Telefono2_Delegacion,String)
            End If
            If (Original_Telefono2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_Telefono2_Envio,String)
            End If
            If (Original_TelefonoMovil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TelefonoMovil")
            Else
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_TelefonoMovil,String)
            End If
            If (Original_TelefonoMovil_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TelefonoMovil_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_TelefonoMovil_Delegacion,String)
            End If
            If (Original_TelefonoMovil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TelefonoMovil_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_TelefonoMovil_Envio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_TipoDocumento_Cliente,Decimal)
            If (Original_ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo")
            Else
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_ControlFiscalIdentificativo,String)
            End If
            If (Original_ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalQR")
            Else
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_ControlFiscalQR,String)
            End If
            If (Original_ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo1")
            Else
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_ControlFiscalIdentificativo1,String)
            End If
            If (Original_ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo2")
            Else
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_ControlFiscalIdentificativo2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_Num_Impresiones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_Enviado_WebLink,Boolean)
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_CodigoPaisResidencia_Cliente,Integer)
            If (Original_VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VendedorNIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_VendedorNIF,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_Fecha_Sistema,Date)
            Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_Fecha_Operacion,Date)
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_Nombre_Fiscal_Largo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
