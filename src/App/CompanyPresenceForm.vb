Partial Class CompanyPresenceForm

End Class
