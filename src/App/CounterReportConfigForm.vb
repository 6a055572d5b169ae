' Declares an empty public class; the CapaUtil and CapaDatos imports go unused here.
Imports CapaUtil
Imports CapaDatos

Public Class CounterReportConfigForm
End Class
