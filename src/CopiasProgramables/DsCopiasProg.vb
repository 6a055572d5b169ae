Partial Class DsCopiasProg

  Partial Class CPDataTable
  End Class

End Class
