' Describes a fast-food item for protobuf-net transfer: a unit count, a header with a description
' and price text, an index, and a list of portions. Each portion carries its own header and two
' ingredient groups. Each nested class numbers its tags on its own, so tag 1 in a portion has no
' link to tag 1 in the outer item.
Imports ProtoBuf

<Serializable()>
<ProtoContract()>
Public Class ProtoFastFood


    <ProtoMember(1, IsRequired:=True, Name:="unidades")>
    Public Property Unidades As Single


    <ProtoMember(2, IsRequired:=True, Name:="infoCabecera")>
    Public Property InfoCabecera As ProtoFastFoodCabecera


    <ProtoMember(3, IsRequired:=True, Name:="indexBaseUnica")>
    Public Property IndexBaseUnica As Integer


    ''' <summary>
    ''' Created with the object and get-only, so it is filled in place and never reassigned.
    ''' </summary>
    <ProtoMember(4, Name:="porciones")>
    Public ReadOnly Property Porciones As New List(Of ProtoFastFoodPorcion)

    <Serializable()>
    <ProtoContract()>
    Public Class ProtoFastFoodCabecera

        <ProtoMember(1, IsRequired:=True, Name:="descripcion")>
        Public Property Descripcion As String

        <ProtoMember(2, IsRequired:=True, Name:="cadenaPrecioUds")>
        Public Property CadenaPrecioUds As String


    End Class

    <Serializable()>
    <ProtoContract()>
    Public Class ProtoFastFoodPorcion

        <ProtoMember(1, IsRequired:=True, Name:="infoCabecera")>
        Public Property InfoCabecera As ProtoFastFoodCabecera

        <ProtoMember(2, Name:="ingredientesBase")>
        Public ReadOnly Property IngredientesBases As ProtoSublineas


        <ProtoMember(3, Name:="ingredientesVariable")>
        Public ReadOnly Property IngredientesVariables As ProtoSublineas

    End Class

End Class
