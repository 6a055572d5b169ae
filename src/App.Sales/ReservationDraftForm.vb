' Declares a class holding two private integer fields and no methods.
Imports CapaUtil
Imports CapaDatos


Public Class ReservationDraftForm


    Private sSalon As Integer
    Private sTurno As Integer


End Class
