''' <summary>
''' Check of a customer's entry cards (Ficha_Entrada1 to 5). The customer maintenance creates one
''' while it validates each card and calls none of its members.
''' </summary>
Public Class AuxiliaryValidator

End Class
