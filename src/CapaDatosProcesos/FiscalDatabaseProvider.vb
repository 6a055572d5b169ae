' Declares the instance state of a FiscalProviderBase subclass: an initialized flag, three
' configuration strings, a fiscal database handle, software information and a configuration list,
' all unset until assigned.
Imports System.Net.Http

Partial Public Class FiscalDatabaseProvider
    Inherits FiscalProviderBase

#Region "Inicio variables y constructores"

    Private _initialized As Boolean
    Private _configValue1 As String
    Private _configValue2 As String
    Private _configValue3 As String

    Private _fiscalDatabase As ControlFiscal.IControlFiscalBaseDatos
    Private _softwareInfo As ControlFiscal.InfoSoftware    'vellalio properties
    Private _configList As ControlFiscal.ClsControlFiscal_ConfigLista

#End Region



End Class
