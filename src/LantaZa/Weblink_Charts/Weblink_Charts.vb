' Describes a chart that is serialized to JSON with Newtonsoft.Json. A Chart holds its type,
' title, ChartData (labels plus decimal datasets) and a list of ChartScale axes. Properties marked
' JsonIgnore are computed from other fields and are left out of the JSON.
Imports Newtonsoft.Json

Namespace Weblink_Charts
    <Serializable>
    Public Class Chart
        ''' <summary>
        ''' Newtonsoft writes enums as numbers by default, so these explicit values are what appear
        ''' in the output.
        ''' </summary>
        Public Enum enumTipoChart
            Barras = 0
            Lineas = 1
            Donut = 2
            Circulo = 3
        End Enum

        Public Property tipo As enumTipoChart = enumTipoChart.Circulo
        Public Property titulo As String = ""

        <JsonIgnore>
        Public ReadOnly Property MostrarTitulo As Boolean
            Get
                ' The default "" gives False. A title of "Ventas" gives True.
                Return Not titulo Is Nothing AndAlso titulo.Length > 0
            End Get
        End Property

        Public Property data As New ChartData
        Public Property Scales As New List(Of ChartScale)
        Public Property IndexAxis As String = "x"

    End Class

    <Serializable>
    Public Class ChartData
        Public Property datasets As New List(Of ChartDataSet)
        Public Property labels As New List(Of String)

    End Class

    <Serializable>
    Public Class ChartDataSet
        Public Property label As String = ""
        Public Property data As New List(Of Decimal)
        Public Property yAxisId As String = ""

        <JsonIgnore>
        Public ReadOnly Property CustomAxis As Boolean
            Get
                ' An empty yAxisId means the dataset uses the default axis. Any text, such as
                ' "y2", marks a custom one.
                Return Not String.IsNullOrEmpty(yAxisId)
            End Get
        End Property
    End Class

    <Serializable>
    Public Class ChartScale
        Public Property ScaleId As String = "y"

        Public Property Tipo As String = "linear"

        Public Property Stacked As Boolean = False

        <JsonIgnore>
        Public ReadOnly Property Stackedjs As String
            Get
                ' Returns lowercase text, unlike Boolean.ToString, which would give "True" or
                ' "False".
                If Stacked = True Then

                    Return "true"

                Else

                    Return "false"

                End If
            End Get
        End Property

        Public Property StackScaleId As String = ""

        Public Property Position As String = "left"

        Public Property Mostrar As Boolean = True


    End Class
End Namespace
