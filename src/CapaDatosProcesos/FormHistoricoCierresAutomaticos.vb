Partial Class FormHistoricoCierresAutomaticos

End Class
