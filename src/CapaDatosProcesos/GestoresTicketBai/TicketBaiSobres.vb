Namespace GestoresTicketBai
#Region "Clases visibles (de uso)"

#End Region


#Region "Intimas (no de uso)"

#End Region

End Namespace
