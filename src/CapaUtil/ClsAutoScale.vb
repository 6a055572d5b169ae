' Stores and applies screen autoscaling for forms, using a 1024x768 layout as the reference size.
' The nested clsAutoscaleIO class loads three flags from AutoScale.bdp and writes them back, and
' it exposes the flags to callers. escalaForm and escalaFormTPV scale a form by the ratio between
' the screen and 1024x768, and they record that ratio in the shared prop field. The font helpers
' then read prop through ProporcionWidth and ProporcionHeight. All state is shared, so the ratio
' of the form scaled most recently applies to every later font call.
Option Explicit On
Imports System.Drawing

Public Class ClsAutoScale
    Private Shared autoscale As Boolean
    Private Shared autoscaleTPV As Boolean
    Private Shared mantenerTamanyoPlusTPV As Boolean

    ''' <summary>
    ''' Ratio of the last scaled form. It is reset to (1, 1) by inicializar and whenever scaling is
    ''' off.
    ''' </summary>
    Private Shared prop As SizeF

    Public class clsAutoscaleIO

        ''' <summary>
        ''' Sets the defaults, then overwrites them from the file, which holds three Booleans in the
        ''' order TPV, keep-size, maintenance. Every exception is swallowed. A missing file
        ''' therefore leaves the defaults, and a short file leaves whatever was read before the
        ''' failure.
        ''' </summary>
        Public Sub inicializar()
            autoscale = False
            autoscaleTPV = False
            mantenerTamanyoPlusTPV = True
            Try

                Dim ficheroAutoscale As IO.FileInfo
                ficheroAutoscale = New IO.FileInfo(CapaUtil.zClsAplicacion.Rutas.DatosAplicacion2_TodasLasEmpresas & "\AutoScale.bdp")
                If ficheroAutoscale.Exists = True Then
                    Using fs As IO.FileStream = ficheroAutoscale.Open(IO.FileMode.Open)
                    Dim r As New IO.BinaryReader(fs)

                    autoscaleTPV = r.ReadBoolean
                    mantenerTamanyoPlusTPV = r.ReadBoolean
                    ' The keep-size flag only has meaning while TPV scaling is on. With TPV
                    ' scaling off it is forced to True, which is the same rule
                    ' getMantenerTamanyoPlusTPV applies.
                    If autoscaleTPV = False Then
                        mantenerTamanyoPlusTPV = True
                    End If
                    autoscale = r.ReadBoolean

                    r.Close()
                    End Using
                    
                End If

            Catch ex As Exception

            End Try
            prop = New SizeF(1, 1)
        End Sub
        ''' <summary>
        ''' Writes the three flags in the same order inicializar reads them. It returns "" on
        ''' success, or a translated prefix followed by the exception message.
        ''' </summary>
        Public function setConfiguracion(ByVal adaptarTPV As boolean, mantenerPlusTPV As Boolean, ByVal adaptaMantenimientos As boolean) As String
            Try
                Dim fs As IO.FileStream = IO.File.Open(CapaUtil.zClsAplicacion.Rutas.DatosAplicacion2_TodasLasEmpresas & "\AutoScale.bdp", IO.FileMode.OpenOrCreate)
                Dim w As New IO.BinaryWriter(fs)
                w.Write(adaptarTPV)
                w.Write(mantenerPlusTPV)
                w.Write(adaptaMantenimientos)


                w.Close()
                ' The in-memory flags change only after the write has succeeded. A failed write
                ' leaves them untouched.
                autoscale = adaptaMantenimientos
                autoscaleTPV = adaptarTPV
                mantenerTamanyoPlusTPV = mantenerPlusTPV
            Catch ex As Exception
                Return Traducs.Traducs.Traduc(5263) & ex.Message

            End Try
            Return ""
        End Function
        Public Shared Function getActivoMto() As Boolean
            Return autoscale
        End Function
        Public Shared Function getActivoTPV() As Boolean
            Return autoscaleTPV
        End Function
        Public Shared Function getMantenerTamanyoPlusTPV() As Boolean
            If autoscaleTPV = True Then
                Return mantenerTamanyoPlusTPV
            Else
                Return True
            End If
        End Function

    End Class


    ''' <summary>
    ''' The form is scaled only when SoyBalanzaPC is False and maintenance autoscaling is on. For
    ''' example, a 1280x1024 working area gives prop (1.25, 1.333…).
    ''' </summary>
    Public Shared Sub escalaForm(ByVal frm As Form)
        If Perifericos.HAL_Balanza.SoyBalanzaPC = False And autoscale Then

            Dim s As Screen = Screen.FromControl(frm)

            prop = New SizeF(CSng(s.WorkingArea.Width / 1024), CSng(s.WorkingArea.Height / 768))

            frm.Scale(prop)
        Else
            prop = New SizeF(1, 1)
        End If
    End Sub
    ''' <summary>
    ''' Uses the full screen bounds rather than the working area. Example: 1920x1080 gives (1.875,
    ''' 1.40625). When scaling is off, the form is still passed to Scale, with a ratio of 1.
    ''' </summary>
    Public Shared Sub escalaFormTPV(ByVal frm As Form)

        If Perifericos.HAL_Balanza.SoyBalanzaPC = False And autoscaleTPV = True Then
            Dim s As Screen = Screen.FromControl(frm)


            prop = New SizeF(CSng(s.Bounds.Width / 1024), CSng(s.Bounds.Height / 768))

            frm.Scale(prop)

        Else
            prop = New SizeF(1, 1)
            frm.Scale(prop)
        End If
    End Sub
    ''' <summary>
    ''' Clamped at 1, so screens smaller than 1024x768 never shrink fonts, even though the form
    ''' itself was scaled down.
    ''' </summary>
    Public Shared Function ProporcionWidth() As Single
        Return Math.Max(prop.Width, 1)

    End Function
    Public Shared Function ProporcionHeight() As Single

        Return Math.Max(prop.Height, 1)

    End Function
    Public Shared Sub EscalaFuenteControl(ByVal Ctrl As Control)
        Ctrl.Font = EscalaFuente(Ctrl.Font)
    End Sub
    ''' <summary>
    ''' Only the height ratio is used. A 10 pt font after a 1920x1080 TPV scale becomes 14.0625 pt,
    ''' keeping the family and the style.
    ''' </summary>
    Public Shared Function EscalaFuente(ByVal f As System.Drawing.Font) As System.Drawing.Font
        Return New Drawing.Font(f.FontFamily, f.SizeInPoints * ProporcionHeight, f.Style)
    End Function
End Class
