Imports Traducs.Traducs

Partial Public Class OrderMappings
    Inherits CapaUtil.zMantenimiento

#Region "Constantes"

    ''' <summary>
    ''' Diccionario tipos de api
    ''' </summary>
    Public Shared ReadOnly TiposApi As New Dictionary(Of String, bvs) From {
        {"Api", bvs.api_simple},
        {Traduc(22367), bvs.api_correo_electronico}
    }

    ''' <summary>
    ''' Diccionario de métodos http
    ''' </summary>
    Public Shared ReadOnly MetodosHttp As New Dictionary(Of String, bvp) From {
        {Traduc(22368), bvp.HTTP_GET},
        {Traduc(22369), bvp.HTTP_POST},
        {Traduc(22370), bvp.HTTP_PUT},
        {Traduc(22371), bvp.HTTP_DELETE},
        {Traduc(22372), bvp.HTTP_HEAD},
        {Traduc(22373), bvp.HTTP_OPTIONS},
        {Traduc(22374), bvp.HTTP_PATCH}
    }

    ''' <summary>
    ''' Diccionario de plantillas por tipo de api
    ''' </summary>
    Public Shared ReadOnly PlantillasTipoApi As New Dictionary(Of bvs, Dictionary(Of String, bvr)) From {
        {bvs.api_simple, New Dictionary(Of String, bvr) From {
            {"HTTP GET", bvr.print_client_thermal_api_simple_http_method_get},
            {"HTTP POST", bvr.print_client_thermal_api_simple_http_method_post}
        }},
        {bvs.api_correo_electronico, New Dictionary(Of String, bvr) From {
            {Traduc(22375), bvr.pr_ai_gm},
            {Traduc(22377), bvr.pr_ai_gm_messages},
            {Traduc(22376), bvr.pr_ai_gm_messages_task}
        }}
    }

    ''' <summary>
    ''' Diccionario de parámetros de url
    ''' </summary>
    Public Shared ReadOnly EtiquetasParametros As New Dictionary(Of bvq, KeyValuePair(Of String, bvq)) From {
        {bvq.Time_Stamp, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Time Stamp"), bvq.Time_Stamp)},
        {bvq.COM_ID_ORIG, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Identificador Comanda Origen"), bvq.COM_ID_ORIG)},
        {bvq.COM_ID, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Identificador Comanda"), bvq.COM_ID)},
        {bvq.Salon_ORIG, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Salón Orígen"), bvq.Salon_ORIG)},
        {bvq.Salon_DEST, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Salón"), bvq.Salon_DEST)},
        {bvq.Mesa_ORIG, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Mesa Orígen"), bvq.Mesa_ORIG)},
        {bvq.Mesa_DEST, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Mesa"), bvq.Mesa_DEST)},
        {bvq.COML_ID, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Identificador de Línea de Comanda"), bvq.COML_ID)},
        {bvq.COML_ID_ORIG, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Identificador de Línea de Comanda Origen"), bvq.COML_ID_ORIG)},
        {bvq.COM_EstadoCobro, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Estado Comanda"), bvq.COM_EstadoCobro)},
        {bvq.INFO_LNS_CONSULTA_RAPIDA, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Información Líneas (Básico)"), bvq.INFO_LNS_CONSULTA_RAPIDA)},
        {bvq.DOC_TYPE_COM, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Tipo Documento al Finalización Comanda"), bvq.DOC_TYPE_COM)},
        {bvq.DOC_ID_COM, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Id Documento al Finalizar Comanda"), bvq.DOC_ID_COM)},
        {bvq.DOC_SERIE_COM, New KeyValuePair(Of String, bvq)(String.Format("[{0}]", "Serie Documento al Finalizar Comanda"), bvq.DOC_SERIE_COM)}
    }

    ''' <summary>
    ''' Diccionario de parámetros de API
    ''' </summary>
    Public Shared ReadOnly ParametrosApi As New Dictionary(Of bvs, Dictionary(Of bvp, Dictionary(Of String, bvq))) From {
        {bvs.api_simple, New Dictionary(Of bvp, Dictionary(Of String, bvq)) From {
            {bvp.HTTP_GET, New Dictionary(Of String, bvq) From {
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.COM_EstadoCobro).Key, beoa(bvq.COM_EstadoCobro).Value},
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value}
            }},
            {bvp.HTTP_POST, New Dictionary(Of String, bvq) From {
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value}
            }},
            {bvp.HTTP_PUT, New Dictionary(Of String, bvq) From {
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value}
            }},
            {bvp.HTTP_DELETE, New Dictionary(Of String, bvq) From {
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value}
            }},
            {bvp.HTTP_HEAD, New Dictionary(Of String, bvq) From {
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value},
                {beoa(bvq.DOC_TYPE_COM).Key, beoa(bvq.DOC_TYPE_COM).Value},
                {beoa(bvq.DOC_ID_COM).Key, beoa(bvq.DOC_ID_COM).Value},
                {beoa(bvq.DOC_SERIE_COM).Key, beoa(bvq.DOC_SERIE_COM).Value}
            }},
            {bvp.HTTP_OPTIONS, New Dictionary(Of String, bvq) From {
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value},
                {beoa(bvq.COM_ID_ORIG).Key, beoa(bvq.COM_ID_ORIG).Value},
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.COML_ID_ORIG).Key, beoa(bvq.COML_ID_ORIG).Value},
                {beoa(bvq.COML_ID).Key, beoa(bvq.COML_ID).Value},
                {beoa(bvq.Salon_ORIG).Key, beoa(bvq.Salon_ORIG).Value},
                {beoa(bvq.Salon_DEST).Key, beoa(bvq.Salon_DEST).Value},
                {beoa(bvq.Mesa_ORIG).Key, beoa(bvq.Mesa_ORIG).Value},
                {beoa(bvq.Mesa_DEST).Key, beoa(bvq.Mesa_DEST).Value}
            }},
            {bvp.HTTP_PATCH, New Dictionary(Of String, bvq) From {
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value},
                {beoa(bvq.COM_ID_ORIG).Key, beoa(bvq.COM_ID_ORIG).Value},
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.Salon_ORIG).Key, beoa(bvq.Salon_ORIG).Value},
                {beoa(bvq.Salon_DEST).Key, beoa(bvq.Salon_DEST).Value},
                {beoa(bvq.Mesa_ORIG).Key, beoa(bvq.Mesa_ORIG).Value},
                {beoa(bvq.Mesa_DEST).Key, beoa(bvq.Mesa_DEST).Value}
            }}
        }},
        {bvs.api_correo_electronico, New Dictionary(Of bvp, Dictionary(Of String, bvq)) From {
            {bvp.HTTP_GET, New Dictionary(Of String, bvq) From {
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.COM_EstadoCobro).Key, beoa(bvq.COM_EstadoCobro).Value},
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value}
            }},
            {bvp.HTTP_POST, New Dictionary(Of String, bvq) From {
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.INFO_LNS_CONSULTA_RAPIDA).Key, beoa(bvq.INFO_LNS_CONSULTA_RAPIDA).Value},
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value}
            }},
            {bvp.HTTP_PUT, New Dictionary(Of String, bvq) From {
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.INFO_LNS_CONSULTA_RAPIDA).Key, beoa(bvq.INFO_LNS_CONSULTA_RAPIDA).Value},
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value}
            }},
            {bvp.HTTP_DELETE, New Dictionary(Of String, bvq) From {
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value}
            }},
            {bvp.HTTP_HEAD, New Dictionary(Of String, bvq) From {
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value},
                {beoa(bvq.DOC_TYPE_COM).Key, beoa(bvq.DOC_TYPE_COM).Value},
                {beoa(bvq.DOC_ID_COM).Key, beoa(bvq.DOC_ID_COM).Value},
                {beoa(bvq.DOC_SERIE_COM).Key, beoa(bvq.DOC_SERIE_COM).Value}
            }},
            {bvp.HTTP_OPTIONS, New Dictionary(Of String, bvq) From {
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value},
                {beoa(bvq.COM_ID_ORIG).Key, beoa(bvq.COM_ID_ORIG).Value},
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.COML_ID_ORIG).Key, beoa(bvq.COML_ID_ORIG).Value},
                {beoa(bvq.COML_ID).Key, beoa(bvq.COML_ID).Value},
                {beoa(bvq.Salon_ORIG).Key, beoa(bvq.Salon_ORIG).Value},
                {beoa(bvq.Salon_DEST).Key, beoa(bvq.Salon_DEST).Value},
                {beoa(bvq.Mesa_ORIG).Key, beoa(bvq.Mesa_ORIG).Value},
                {beoa(bvq.Mesa_DEST).Key, beoa(bvq.Mesa_DEST).Value}
            }},
            {bvp.HTTP_PATCH, New Dictionary(Of String, bvq) From {
                {beoa(bvq.Time_Stamp).Key, beoa(bvq.Time_Stamp).Value},
                {beoa(bvq.COM_ID_ORIG).Key, beoa(bvq.COM_ID_ORIG).Value},
                {beoa(bvq.COM_ID).Key, beoa(bvq.COM_ID).Value},
                {beoa(bvq.Salon_ORIG).Key, beoa(bvq.Salon_ORIG).Value},
                {beoa(bvq.Salon_DEST).Key, beoa(bvq.Salon_DEST).Value},
                {beoa(bvq.Mesa_ORIG).Key, beoa(bvq.Mesa_ORIG).Value},
                {beoa(bvq.Mesa_DEST).Key, beoa(bvq.Mesa_DEST).Value}
            }}
        }}
    }

#End Region

End Class
