Partial Class LoyaltyConfigForm

End Class
