Imports ProtoBuf

''' <summary>
''' A room design as it goes to the handhelds inside ProtoBDAndroid.DisenyosSalon (Handys). It is
''' in no file; Handys only carries it in that list, so it holds no fields here.
''' </summary>
<ProtoContract()>
<Serializable()> Public Class ProtoDisenyoSalon

End Class
