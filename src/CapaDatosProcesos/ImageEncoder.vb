' Holds the System.Drawing image codec used when encoding images.
Imports System.Drawing.Imaging

Public Class ImageEncoder

    Private _codecInfo As ImageCodecInfo
End Class
