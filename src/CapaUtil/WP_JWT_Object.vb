''' <summary>
''' A plain data holder for a token and a user's email and names.
''' </summary>
Public Class WP_JWT_Object
    Property token As String
    Property user_email As String
    Property user_nicename As String
    Property user_display_name As String
End Class
