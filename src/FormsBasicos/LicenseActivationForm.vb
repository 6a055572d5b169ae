''' <summary>
''' Declares the form's private state as fields: strings, four Infragistics value-list items, two
''' Boolean flags and two integers, each starting at its type's default (Nothing, False or 0) until
''' assigned.
''' </summary>
Public Class LicenseActivationForm

    Private _text1 As String
    Private _text2 As String
    Private _text3 As String
    Private _text4 As String
    Private _text5 As String
    ''' <summary>
    ''' ValueListItem entries are items for an Infragistics ValueList.
    ''' </summary>
    Private _licenseTypeItem1 As Infragistics.Win.ValueListItem
    Private _licenseTypeItem2 As Infragistics.Win.ValueListItem
    Private _licenseTypeItem3 As Infragistics.Win.ValueListItem
    Private _licenseTypeItem4 As Infragistics.Win.ValueListItem
    Private _text6 As String
    Private _text7 As String
    Private _flag1 As Boolean
    Private _flag2 As Boolean
    Private _number1 As Integer
    Private _text8 As String
    Private _number2 As Integer
    Private _text9 As String

End Class
