' Keeps button groups keyed by enumTipoBotonera, each group holding a key size, a language, a list
' of functions and a position for each function, plus a shared instance and a button count.
Imports CapaUtil
Imports System.Drawing
Imports CapaUtil.ModTiposTpv
Imports Traducs.Traducs
Imports System.Data.SqlClient


Public Class ButtonPanel

    Private ReadOnly _groups As Dictionary(Of enumTipoBotonera, ButtonGroup)
    Private ReadOnly _buttonCount As Integer
    Private Shared _instance As ButtonPanel

    Public Class ButtonGroup
        Private _keySize As Size
        'tamaño teclas.

        Private _language As enumIdiomasTraducibles

        ''' <summary>
        ''' Maps each function to an integer position alongside the plain list in _functions.
        ''' </summary>
        Private ReadOnly _functionPositions As Dictionary(Of FuncionesTpv, Integer)
        Private _functions As List(Of FuncionesTpv)


        '**************   PROPIEDADES   ***************

        Public ReadOnly Property Position As Integer
            Get

            End Get
        End Property

        Private ReadOnly Property ButtonCount As Integer
            Get

            End Get
        End Property
    End Class
End Class
