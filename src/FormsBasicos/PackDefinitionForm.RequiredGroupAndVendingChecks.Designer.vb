Partial Class PackDefinitionForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents PrimaryEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Obligatorio_Entrar_Un_ElementoGrupo6 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Aplicar_MinMax_PLU_EnVending As CapaUtil.TellaNoEditorCheck
End Class
