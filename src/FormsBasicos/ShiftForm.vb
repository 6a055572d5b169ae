' Declares an empty public class, allowing late binding but requiring declared variables.
Option Strict Off
Option Explicit On

Public Class ShiftForm

End Class
