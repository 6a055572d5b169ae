' Holds a two-level translation lookup, Decimal key to Integer key to String text, exposed through
' Translations; the setter replaces the whole map by reference.
Imports System.ServiceModel


Public Class TenderTranslationCatalog

#Region " Datos "

  ''' <summary>
  ''' A lookup such as Translations(5D)(2) throws KeyNotFoundException when either key is absent.
  ''' </summary>
  Private _translations As Dictionary(Of Decimal, Dictionary(Of Integer, String))
  Private _secondaryTranslations As Dictionary(Of Decimal, Dictionary(Of Integer, String))

  Private _tenders As List(Of BrabeRo.WebLink_Comandos_InOut.Tender)

#End Region

#Region " Propiedades "

  Public Property Translations() As Dictionary(Of Decimal, Dictionary(Of Integer, String))
    Get
      Return _translations
    End Get
    Set(value As Dictionary(Of Decimal, Dictionary(Of Integer, String)))
      Me._translations = value
    End Set
  End Property

#End Region


End Class
