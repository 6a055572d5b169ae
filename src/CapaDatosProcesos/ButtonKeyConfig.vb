Imports CapaUtil

Imports Traducs.Traducs
Imports System.Data.SqlClient


Imports CapaDatos
Imports CapaDatos.DsBotoneraConfigTeclas
Imports CapaDatos.DsBotoneraConfigTeclas.BotoneraTPVConfigTeclasDataTable


''' <summary>
''' Keeps key configuration state in a typed dataset, together with one of its header rows and an
''' integer index.
''' </summary>
Public Class ButtonKeyConfig
    ''' <summary>
    ''' Typed dataset that supplies both the header row type and the keys table type used here.
    ''' </summary>
    Private _dataSet As DsBotoneraConfigTeclas
    ''' <summary>
    ''' A row of the dataset's header table.
    ''' </summary>
    Private _header As BotoneraTPVConfigTeclas_CabeceraRow
    Private _keyIndex As Integer


    ''' <summary>
    ''' Declared WithEvents so this class can handle the keys table's events.
    ''' </summary>
    Private WithEvents KeysTable As BotoneraTPVConfigTeclasDataTable


    Public ReadOnly Property IsEditable As Boolean
        Get

        End Get
    End Property


    Public ReadOnly Property IsDeletable As Boolean
        Get

        End Get
    End Property
End Class
