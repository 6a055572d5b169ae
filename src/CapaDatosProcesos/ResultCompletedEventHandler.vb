''' <summary>
''' Event-handler delegate shapes, each taking the sender and its own completed-event arguments.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
Public Delegate Sub ResultCompletedEventHandler(ByVal sender As Object, ByVal e As ResultCompletedEventArgs)

''' <summary>
''' InvoiceCompleted takes BatchResultCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
Public Delegate Sub InvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As BatchResultCompletedEventArgs)
