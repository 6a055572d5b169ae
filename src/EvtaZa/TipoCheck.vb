''' <summary>
''' Clase de comprobación: un fallo Critico o de Administrador detiene las comprobaciones; un
''' Prerequisito se puede resolver con su acción; AvisoImportante sólo avisa.
''' </summary>
Public Enum TipoCheck
    Prerequisito
    Critico
    Administrador
    AvisoImportante
End Enum
