Partial Class LabelSelectionForm

End Class
