' Runs a test print of a print design. A subclass of PruebaDisenyo supplies the printer settings
' and the data, and ProbarDisenyo applies the printer to the given zClsImpresion before it asks
' for the data and prints. Every outcome is a string: either a translated message when a step has
' nothing to work with, or whatever ImprimirDisenyo returns. PruebasFactory returns the test that
' matches a design name mask.
Imports System.Data
Imports Traducs.Traducs

Public Class ClsPruebaDeDisenyos
    Public MustInherit Class PruebaDisenyo


        Public Class DatosImpresion
            Private mDsAImprimir As DataSet
            Private mTablaMaster As DataTable

            Public Sub New()
                mDsAImprimir = Nothing
                mTablaMaster = Nothing
            End Sub

            Public Sub New(ds As DataSet, Tablamaster As DataTable)
                mDsAImprimir = ds
                mTablaMaster = Tablamaster
            End Sub

            Public ReadOnly Property Ds As DataSet
                Get
                    Return mDsAImprimir
                End Get
            End Property

            Public ReadOnly Property DtMaster As DataTable
                Get
                    Return mTablaMaster
                End Get
            End Property

            Public ReadOnly Property Haydatos As Boolean
                Get
                    ' True only when both a DataSet and a master table are set and that table has
                    ' at least one row; Select() with no filter returns every row.
                    Return mDsAImprimir IsNot Nothing And mTablaMaster IsNot Nothing AndAlso mTablaMaster.Select.Length > 0
                End Get
            End Property
        End Class

        Public MustOverride Function GenerarDatosImpresion() As DatosImpresion

        Public MustOverride Function SeleccionarImpresora() As zClsImpresion.ConfiguracionImpresora

        Public Function ProbarDisenyo(clsimp As zClsImpresion) As String

            Dim DatosImpresora = SeleccionarImpresora()
            ' The printer is chosen and applied before any data is generated, so a cancelled
            ' choice skips data generation entirely.
            If DatosImpresora Is Nothing Then Return Traduc(7386)

            clsimp.AsignarParamImpresora(DatosImpresora)
            Dim DatosImpresion = GenerarDatosImpresion()
            ' GenerarDatosImpresion must return an object, not Nothing; the parameterless
            ' DatosImpresion gives Haydatos False and leads to this message.
            If DatosImpresion.Haydatos = False Then Return Traduc(19988)


            Return clsimp.ImprimirDisenyo(False, DatosImpresion.Ds, DatosImpresion.DtMaster)
        End Function


    End Class

    Public MustInherit Class PruebasFactory
        Public MustOverride Function DamePruebas(MascDisenyo As zModImpresionDeclaracions.enumMascaraNombreDisenyo) As PruebaDisenyo
    End Class

End Class
