' Builds a button on top of CapaRecursos.BotonNaranja that chooses its built-in image through the
' TipoBoton enumeration, where many alias names map onto the same icon numbers held by the base
' Icono property. VerBotonComo reads and writes Icono and repaints. The Infragistics ButtonStyle,
' Appearance and PressedAppearance properties are shadowed so that their setters discard values,
' always reporting a flat style and one private appearance object made in the constructor. Dispose
' releases that appearance once before handing on to the base.
Imports Infragistics.Win
Imports Infragistics.Shared

Public Class TellaNoBotonSinFoco
    Inherits CapaRecursos.BotonNaranja

    Private mAppearance As AppearanceBase
    Private disposedValue As Boolean = False        ' Detectar llamadas redundantes

    ' El control permite que se utilicen sus imágenes predefinidas
    Public Enum TipoBoton
        ''' <summary>
        ''' Several names share one value (0, 11, 12, 13, 14 and others), so only the numeric value
        ''' reaches Icono, and turning a value back into a name may yield any of its aliases.
        ''' </summary>
        Normal = 0
        FlechaArriba = 11
        FlechaAbajo = 12
        FlechaIzquierda = 14
        FlechaDerecha = 13
        FlechaInicioVertical = 17
        FlechaFinVertical = 18
        FlechaInicioHorizontal = 15
        FlechaFinHorizontal = 16
        Aceptar = 1
        Cancelar = 2
        Salir = 3
        Ayuda = 4
        Imprimir = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        VistaPrevia = CapaRecursos.BotonNaranja.IconoBoton.VistaPrevia
        ' Names the kitchen display (Cocina) uses, with the icon they show.
        Ninguno = 0
        Sin_Imagen = 0
        TextoSolo = 0
        Flecha_Arriba = 11
        flecha_sel_arriba = 11
        Arriba = 11
        FlechaArribaMarca = 11
        Flecha_Abajo = 12
        flecha_sel_abajo = 12
        Abajo = 12
        Avanzar = 13
        Retroceder = 14
        Primero = 15
        Ultimo = 16
        flecha_sel_arriba_final = 17
        Inicio = 17
        flecha_sel_abajo_final = 18
        Fin = 18
        Flecha = CapaRecursos.BotonNaranja.IconoBoton.Flecha
        FlechaMarca = CapaRecursos.BotonNaranja.IconoBoton.Flecha
        Empleado = 300
        ' The save button ServidorDePrecios names.
        Guardar = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
    End Enum

    Sub New()
        MyBase.New()
        mAppearance = New Appearance
    End Sub

    <System.ComponentModel.DefaultValue("0")>
    Public Property VerBotonComo As TipoBoton
        Get
            ' Icono is converted to TipoBoton here; if reading or converting it throws, the getter
            ' falls back to Normal (0).
            Try
                VerBotonComo = Icono
            Catch ex As Exception
                VerBotonComo = TipoBoton.Normal
            End Try
        End Get

        Set(value As TipoBoton)
            Icono = value
            ' Invalidate forces a repaint so the newly chosen icon shows at once.
            Invalidate()
        End Set
    End Property

    <System.ComponentModel.DefaultValue(Infragistics.Win.UIElementButtonStyle.Flat)>
    Public Shadows Property ButtonStyle As Infragistics.Win.UIElementButtonStyle
        Get
            ' The getter always answers Flat and the setter ignores its value, so any style a
            ' caller assigns has no effect.
            Return UIElementButtonStyle.Flat
        End Get

        Set(ByVal value As Infragistics.Win.UIElementButtonStyle)
            ' no se usa visualmente
        End Set
    End Property

    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
    Public Shadows Property Appearance As Infragistics.Win.AppearanceBase
        Get
            ' Appearance and PressedAppearance both hand out this same mAppearance instance, so a
            ' change made through one shows in the other, while assigned objects are dropped.
            Return mAppearance
        End Get
        Set(ByVal value As Infragistics.Win.AppearanceBase)
            '' No se utiliza visualmente
        End Set
    End Property

    <System.ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)>
    Public Shadows Property PressedAppearance As Infragistics.Win.AppearanceBase

        Get
            Return mAppearance
        End Get
        Set(ByVal value As Infragistics.Win.AppearanceBase)
            ' No se utiliza visualmente
        End Set
    End Property

    Protected Overrides Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' The appearance is released only on an explicit Dispose, and disposedValue makes
                ' any later call skip this block; once mAppearance is Nothing, Appearance and
                ' PressedAppearance return Nothing.
                If Not mAppearance Is Nothing Then
                    mAppearance.ImageBackground = Nothing
                    mAppearance.Dispose()
                    mAppearance = Nothing
                End If
            End If
        End If
        Me.disposedValue = True
        ' The base Dispose runs on every call, including repeated ones, after the flag is set.
        MyBase.Dispose(disposing)
    End Sub


End Class
