Partial Public Class FormCopiaSegProg


End Class
