''' <summary>
''' Holds one certificate's type, identifier, description, start date and end date, and turns the
''' stored type into Spanish display text through a read-only property.
''' </summary>
Public Class SelectorCertificado

    ''' <summary>
    ''' Public field; TipoCertificadoDescripcion reads it on every access, so assigning a new value
    ''' changes the shown text at once.
    ''' </summary>
    Public TipoCertificado As EnumeracionesFiscales.TipoCertificado

    Public ReadOnly Property TipoCertificadoDescripcion As String
        Get
            ' Display text only. Any enum value without a case here, including an unset one,
            ' shows as "Desconocido".
            Select Case TipoCertificado
                Case EnumeracionesFiscales.TipoCertificado.Dispositivo
                    Return "Dispositivo"
                Case EnumeracionesFiscales.TipoCertificado.RepresentacionPersonaJuridica
                    Return "Representante de Persona Jurídica"
                Case EnumeracionesFiscales.TipoCertificado.SelloEmpresa
                    Return "Sello de Empresa/Entidad"
                Case EnumeracionesFiscales.TipoCertificado.PersonaFisica
                    Return "Persona Física"
                Case EnumeracionesFiscales.TipoCertificado.Autonomo
                    Return "Autónomo"
                Case Else
                    Return "Desconocido"
            End Select
        End Get
    End Property

    Public Property Identificador As String
    Public Property Descripcion As String
    ''' <summary>
    ''' Nothing here relates the two dates or orders them; an unset one keeps Date's default value.
    ''' </summary>
    Public Property FechaInicial As Date
    Public Property FechaFinal As Date

End Class
