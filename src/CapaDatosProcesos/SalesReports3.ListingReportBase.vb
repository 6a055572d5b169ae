' Builds PLU summary rows in SummaryRows from a DtPlus table, without printing anything. Main PLUs
' (no combined auxiliary) become rows indexed from 0. Option PLUs, meaning both the base PLUs of
' combined rows and the auxiliary PLUs they reference, become rows indexed from 101. Each pass
' fills the parallel arrays ListPLU and ListNom, which hold a distinct PLU and its display name at
' the same index. The IvaIncluido parameter selects which amount columns are summed.
#Region " Imports "
Imports CapaDatosProcesos.DsInformes
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports CapaDatos
Imports cli = CapaDatos.wcfGeneral
Imports CrystalDecisions.CrystalReports.Engine
Imports CapaDatosProcesos.clsInformes
Imports CapaUtil
Imports CapaUtil.zClsListado
Imports CapaRecursos
Imports CapaDatos_Comunicaciones
Imports Traducs.Traducs
#End Region



Partial Public Class SalesReports3
    Public Class ListingReportBase
        Inherits ParameterListing
        ''' <summary>
        ''' PrintPluSummary only appends to this table, so repeated calls add further rows.
        ''' </summary>
        Protected SummaryRows As New DsInformes.DeparPlusDataTable



        Public Sub PrintPluSummary(oTabla As CapaDatosProcesos.DsInformes.DtPlusDataTable)
            Dim IvaIncluido As Boolean
            Dim PLU_Unitar, TotUnidPlu, TotImportePlu As Decimal
            Dim FilaPLU As Integer
            Dim ListPLU() As Decimal = Nothing
            Dim ListNom() As String = Nothing


            ' A value of -1 marks an empty list and no previous PLU.
            FilaPLU = -1
            PLU_Unitar = -1

            If CBool(ParametroSQL("IvaIncluido")) Then
                IvaIncluido = True
            Else
                IvaIncluido = False
            End If

            '1r bucle PLUs principales

            For Each rDatos As CapaDatosProcesos.DsInformes.DtPlusRow In oTabla

                ' A new entry starts only when the PLU differs from the previous matching row, so
                ' repeats collapse only when adjacent. The rows are therefore expected to arrive
                ' grouped by PLU. Composite products get a fixed translated label instead of their
                ' description.
                If rDatos.PLU <> PLU_Unitar AndAlso rDatos.PLU_Aux_Combinado <= 0 Then
                    PLU_Unitar = rDatos.PLU
                    FilaPLU = FilaPLU + 1
                    If FilaPLU = 0 Then
                        ReDim ListPLU(0)
                        ReDim ListNom(0)
                    Else
                        ReDim Preserve ListPLU(FilaPLU)
                        ReDim Preserve ListNom(FilaPLU)
                    End If
                    ListPLU(FilaPLU) = PLU_Unitar
                    If Not rDatos.EsCompuesto Then
                        ListNom(FilaPLU) = rDatos.Descripcion
                    Else
                        ListNom(FilaPLU) = "**" & Traduc(13192) & "**"
                    End If
                End If

            Next

            ' For each collected PLU, this sums the units and amounts of its non-combined rows;
            ' for example, rows of 2 and 3 units give one summary row of 5. With an empty table,
            ' FilaPLU stays -1 and the loop does not run.
            For Iter As Integer = 0 To FilaPLU

                For Each rDatos As CapaDatosProcesos.DsInformes.DtPlusRow In oTabla.Select("PLU = " & CStr(ListPLU(Iter)) & " AND PLU_Aux_Combinado <= 0")

                    TotUnidPlu = TotUnidPlu + rDatos.Unidades

                    If IvaIncluido And rDatos.IVA_Incluido Then

                        TotImportePlu = TotImportePlu + rDatos.Total_Real_Linea
                    Else

                        TotImportePlu = TotImportePlu + rDatos.Total_Con_Rec_Dto

                    End If

                Next

                SummaryRows.AddDeparPlusRow(Iter, zSQL.FechaMinima(), TotUnidPlu, TotImportePlu, ListPLU(Iter), 0, 0, 0, ListNom(Iter), "", "", 0)

                TotUnidPlu = 0
                TotImportePlu = 0

            Next

            ' 2do bucle con la parte de PLUs de Opciones
            FilaPLU = -1
            ' The arrays restart for the option pass. Base PLUs of combined rows are named with
            ' Descripcion_Base plus a suffix for auxiliary type 1 or 2.
            PLU_Unitar = -1
            ListPLU = Nothing
            ListNom = Nothing

            For Each rDatos As CapaDatosProcesos.DsInformes.DtPlusRow In oTabla

                If rDatos.PLU <> PLU_Unitar AndAlso rDatos.PLU_Aux_Combinado > 0 AndAlso rDatos.Tipo_De_Auxiliar > 0 Then
                    PLU_Unitar = rDatos.PLU
                    FilaPLU = FilaPLU + 1
                    If FilaPLU = 0 Then
                        ReDim ListPLU(0)
                        ReDim ListNom(0)
                    Else
                        ReDim Preserve ListPLU(FilaPLU)
                        ReDim Preserve ListNom(FilaPLU)
                    End If
                    ListPLU(FilaPLU) = PLU_Unitar
                    If rDatos.Tipo_De_Auxiliar = 1 Then
                        ListNom(FilaPLU) = rDatos.Descripcion_Base & " " & Traduc(6176)
                    End If
                    If rDatos.Tipo_De_Auxiliar = 2 Then
                        ListNom(FilaPLU) = rDatos.Descripcion_Base & " " & Traduc(6177)
                    End If
                End If

            Next

            Dim Salir As Boolean = False

            ' This adds each auxiliary PLU referenced by combined rows unless it is already
            ' listed, checked by linear search. On an empty list the search does not run and the
            ' PLU is added.
            For Each rDatos As DsInformes.DtPlusRow In oTabla

                If rDatos.PLU_Aux_Combinado > 0 AndAlso rDatos.Tipo_De_Auxiliar > 0 Then

                    For IIX As Integer = 0 To FilaPLU
                        Salir = False

                        If ListPLU(IIX) = rDatos.PLU_Aux_Combinado Then
                            Salir = True
                            Exit For
                        End If
                    Next

                    If Salir = False Then
                        PLU_Unitar = rDatos.PLU_Aux_Combinado
                        FilaPLU = FilaPLU + 1
                        If FilaPLU = 0 Then
                            ReDim ListPLU(0)
                            ReDim ListNom(0)
                        Else
                            ReDim Preserve ListPLU(FilaPLU)
                            ReDim Preserve ListNom(FilaPLU)
                        End If
                        ListPLU(FilaPLU) = PLU_Unitar
                        If rDatos.Tipo_De_Auxiliar = 1 Then
                            ListNom(FilaPLU) = rDatos.Descripcion_Auxiliar & " " & Traduc(6176)
                        End If
                        If rDatos.Tipo_De_Auxiliar = 2 Then
                            ListNom(FilaPLU) = rDatos.Descripcion_Auxiliar & " " & Traduc(6177)
                        End If

                    End If

                End If
            Next

            ' Para los COMBINADOS

            Dim IX As Integer

            TotUnidPlu = 0 : TotImportePlu = 0

            ' IX is incremented before each add, so option rows get indexes 101, 102 and so on.
            IX = 100

            For Its As Integer = 0 To FilaPLU

                ' Units count whether the PLU is the row's base or its auxiliary. The amount comes
                ' from the base-combined columns when it is the row's PLU, and from the
                ' auxiliary-combined columns otherwise.
                For Each rDatos As DsInformes.DtPlusRow In oTabla.Select("(PLU = " & CStr(ListPLU(Its)) & " OR PLU_Aux_Combinado = " & CStr(ListPLU(Its)) & ") AND (PLU_Aux_Combinado > 0)")

                    TotUnidPlu = TotUnidPlu + rDatos.Unidades

                    If rDatos.PLU = ListPLU(Its) Then
                        If IvaIncluido And rDatos.IVA_Incluido Then
                            TotImportePlu = TotImportePlu + rDatos.Total_Base_Comb_Real_Linea
                        Else
                            TotImportePlu = TotImportePlu + rDatos.Total_Base_Comb_Con_Rec_Dto
                        End If
                    Else
                        If IvaIncluido And rDatos.IVA_Incluido Then
                            TotImportePlu = TotImportePlu + rDatos.Total_Aux_Comb_Real_Linea
                        Else
                            TotImportePlu = TotImportePlu + rDatos.Total_Aux_Comb_Con_Rec_Dto
                        End If
                    End If

                Next

                IX = IX + 1

                SummaryRows.AddDeparPlusRow(IX, zSQL.FechaMinima(), TotUnidPlu, TotImportePlu, ListPLU(Its), 0, 0, 0, ListNom(Its), "", "", 0)
                TotUnidPlu = 0
                TotImportePlu = 0

            Next

        End Sub

    End Class
End Class
