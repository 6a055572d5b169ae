' Prints an image on a Dibal scale by way of a temporary BMP file. StreamConvert saves the image
' as BMP bytes. StreamSend writes those bytes to a file under the configured folder, named with
' the time to the second, prints it through a scale connection and then tries to delete it. An
' empty return means success, and any other text is an error message.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO

Imports Perifericos


Public Class PostImpresionDibalImageSender
    Inherits PostImpresionBaseSender(Of Image)

    Private mEtiquetadora As Boolean
    Private mRuta As String = ""
    Private mDrBalanza As DataRow
    Private mBalanza As HAL_Balanza

    Sub New(ruta As String, etiquetadora As Boolean, drBalanza As DataRow)
        Me.mEtiquetadora = etiquetadora
        mRuta = ruta
        mDrBalanza = drBalanza
    End Sub
    Public Overrides Function StreamConvert(objEnvio As System.Drawing.Image) As System.IO.MemoryStream


        Dim stResultado As New MemoryStream
        objEnvio.Save(stResultado, System.Drawing.Imaging.ImageFormat.Bmp)
        Return stResultado

    End Function

    Public Overrides Function StreamSend(st As System.IO.MemoryStream, DescripcionEnvio As String) As String

        Dim NombreFichero As String = String.Format("{0}\ImpresionDibal-{1}.bmp", mRuta, DateTime.Now.ToString("yyyyMMdd-HHmmss"))


        Dim fsOutput As FileStream = New FileStream(NombreFichero, FileMode.OpenOrCreate)

        fsOutput.Write(st.ToArray(), 0, CInt(st.Length))
        fsOutput.Close()

        Dim PermanecerConectadaBalanza As Boolean

        ' If a PC scale is configured, its shared object is reused and stays connected. Otherwise
        ' a temporary connector is built from the data row, its display is hidden, and it is
        ' disposed after printing; an initialization error returns early.
        If HAL_Balanza.TipoDeBalanzaPC <> HAL_Balanza.TipoBalanzaPC.Ninguno Then
            PermanecerConectadaBalanza = True
            mBalanza = HAL_Balanza.ObjetoBalanzaPC
        Else
            mBalanza = New HAL_BalanzaDibalScaleConnector(Me.mDrBalanza)
            If mBalanza.ErrorInicializacion <> String.Empty Then
                Return mBalanza.ErrorInicializacion
            End If
            mBalanza.OcultarDisplay()

        End If

        mBalanza.BalanzaPC_ImprimirFicheroBMP(NombreFichero, Me.mEtiquetadora)

        If Not PermanecerConectadaBalanza Then
            mBalanza.Dispose()
        End If


            Try : My.Computer.FileSystem.DeleteFile(NombreFichero) : Catch ex As Exception : End Try

            Return ""

    End Function

End Class
