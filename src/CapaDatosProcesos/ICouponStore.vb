' Reads and saves one loyalty coupon (Cupon) for whoever implements it.
Imports CapaDatosProcesos.Loyalty.Models

Public Interface ICouponStore

    Function GetCoupon() As Cupon
    Sub SaveCoupon(Cupon As Cupon)

End Interface
