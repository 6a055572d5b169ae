Partial Class RepartidoresForm

End Class
