Partial Class KitchenNoticesForm

End Class
