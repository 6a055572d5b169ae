' Declares an empty form class that imports the CapaUtil and System.Timers namespaces.
Imports CapaUtil
Imports System.Timers

Public Class EntryForm

End Class
