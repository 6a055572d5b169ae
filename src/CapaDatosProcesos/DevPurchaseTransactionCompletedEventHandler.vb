''' <summary>
''' Delegate shapes for purchase-transaction events. Each takes the sender and an event-args type of
''' its own name, with one pair for the Dev variants and one for the plain ones.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
Public Delegate Sub DevPurchaseTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As DevPurchaseTransactionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
Public Delegate Sub DevPurchaseTransactionResultEventHandler(ByVal sender As Object, ByVal e As DevPurchaseTransactionResultEventArgs)

''' <summary>
''' The plain variants mirror the Dev pair, each with its own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
Public Delegate Sub PurchaseTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As PurchaseTransactionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
Public Delegate Sub PurchaseTransactionResultEventHandler(ByVal sender As Object, ByVal e As PurchaseTransactionResultEventArgs)
