' A serializable required price plus optional gross and net prices as nullable Singles.
Namespace ObraVel.Models
<Serializable>
Public Class Price_Specification
    Public Property price As Single
    Public Property gross_price As Single?
    Public Property net_price As Single?
End Class
End Namespace
