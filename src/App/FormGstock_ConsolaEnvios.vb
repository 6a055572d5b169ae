' Declares a class with a private field, Splash, of type SplashEspere.
Imports CapaUtil
Imports CapaDatos
Public Class FormGstock_ConsolaEnvios
    Private Splash As SplashEspere
End Class
