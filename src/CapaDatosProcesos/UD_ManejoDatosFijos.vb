' Validates two configuration header rows, one for scales and one for service groups, as
' subclasses of zMantenimiento. Each constructor hands the base class an empty typed table through
' EnlaceCabecera. EnlaceTipadoCabecera keeps the DataRow it is given in a typed field.
' ValidarCampoCabecera then applies cross-field rules by reading that field. Most rules sit inside
' PuedoValidar with a Traducs message and the columns they involve, and report through
' ActivaError; a few per-column checks write ParamError directly. The group validator also writes
' back to its row, turning a request flag on when the matching obligatory flag is set.
Imports CapaUtil

Public Class ScaleHeaderValidator
    Inherits zMantenimiento

    ''' <summary>
    ''' Typed view of the row under validation, set only by EnlaceTipadoCabecera. Every rule in
    ''' ValidarCampoCabecera reads this field rather than FilaActual or ValorCelda, so it must
    ''' already hold the current row when validation runs.
    ''' </summary>
    Public ScaleConfig As CapaDatos.DsConfigBalanzas.Config_BalanzasRow

    ' Layouts of the scale sales file (Fichero_Tipo_Balanza) that BalanceImporter reads.
    Public Enum TipoFicheroBalanza
        ''' <summary>
        ''' The rules below compare Fichero_Tipo_Balanza with the literals 1 and 2, not with these
        ''' members, so renumbering the enum would not move those rules.
        ''' </summary>
        Scale = 1
        Scale2 = 2
    End Enum

    Public Sub New()
        ' MyBase.New(0) followed by EnlaceCabecera gives the base class a new, empty
        ' Config_Balanzas table, whose column names are the ones passed to PuedoValidar below.
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsConfigBalanzas.Config_BalanzasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ' This is an implicit downcast from DataRow, which compiles only with Option Strict Off; a
        ' row from any other table type throws InvalidCastException here.
        ScaleConfig = dr
    End Sub

    ''' <summary>
    ''' Every rule block is reached on each call and the blocks are independent, so one edit can
    ''' trip several of them. ValorCelda is never read; all values come from ScaleConfig.
    ''' </summary>
    Protected Overrides Sub ValidarCampoCabecera(ByRef Columna As DataColumn, ByRef FilaActual As DataRow, ByRef ValorCelda As Object, ByRef ParamError As String)
        ' Activation sets 1 and 2 clash when they have the same start digit, end digit and string.
        ' The rule is skipped if set 1's digits are 0 or either string is blank. Example: 3, 6,
        ' "21" in both sets is an error; clearing Cadena_Activacion2 skips the rule.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(13316), "Digito_Inicial_Activacion", "Digito_Final_Activacion", "Cadena_Activacion", "Digito_Inicial_Activacion2", "Digito_Final_Activacion2", "Cadena_Activacion2") Then
            ' Blankness is tested on trimmed strings, but the final equality compares the strings
            ' as stored, without Trim.
            If ScaleConfig.Digito_Inicial_Activacion <> 0 AndAlso ScaleConfig.Digito_Final_Activacion <> 0 AndAlso ScaleConfig.Cadena_Activacion.Trim <> "" AndAlso ScaleConfig.Cadena_Activacion2.Trim <> "" AndAlso
                ScaleConfig.Digito_Inicial_Activacion = ScaleConfig.Digito_Inicial_Activacion2 AndAlso ScaleConfig.Digito_Final_Activacion = ScaleConfig.Digito_Final_Activacion2 AndAlso ScaleConfig.Cadena_Activacion = ScaleConfig.Cadena_Activacion2 Then
                ActivaError("")
            End If
        End If

        ' Same duplicate test as above, for activation sets 1 and 3, with the same message.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(13316), "Digito_Inicial_Activacion", "Digito_Final_Activacion", "Cadena_Activacion", "Digito_Inicial_Activacion3", "Digito_Final_Activacion3", "Cadena_Activacion3") Then
            If ScaleConfig.Digito_Inicial_Activacion <> 0 AndAlso ScaleConfig.Digito_Final_Activacion <> 0 AndAlso ScaleConfig.Cadena_Activacion.Trim <> "" AndAlso ScaleConfig.Cadena_Activacion3.Trim <> "" AndAlso
                ScaleConfig.Digito_Inicial_Activacion = ScaleConfig.Digito_Inicial_Activacion3 AndAlso ScaleConfig.Digito_Final_Activacion = ScaleConfig.Digito_Final_Activacion3 AndAlso ScaleConfig.Cadena_Activacion = ScaleConfig.Cadena_Activacion3 Then
                ActivaError("")
            End If
        End If

        ' Same duplicate test for sets 2 and 3; here set 2's digits must be non-zero for the rule
        ' to apply.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(13316), "Digito_Inicial_Activacion2", "Digito_Final_Activacion2", "Cadena_Activacion2", "Digito_Inicial_Activacion3", "Digito_Final_Activacion3", "Cadena_Activacion3") Then
            If ScaleConfig.Digito_Inicial_Activacion2 <> 0 AndAlso ScaleConfig.Digito_Final_Activacion2 <> 0 AndAlso ScaleConfig.Cadena_Activacion2.Trim <> "" AndAlso ScaleConfig.Cadena_Activacion3.Trim <> "" AndAlso
                ScaleConfig.Digito_Inicial_Activacion2 = ScaleConfig.Digito_Inicial_Activacion3 AndAlso ScaleConfig.Digito_Final_Activacion2 = ScaleConfig.Digito_Final_Activacion3 AndAlso ScaleConfig.Cadena_Activacion2 = ScaleConfig.Cadena_Activacion3 Then
                ActivaError("")
            End If
        End If

        If PuedoValidar(FilaActual, Columna, String.Format(Traducs.Traducs.Traduc(6903), 1000), "PFN_Tipo", "Puerto_Epelsa") Then
            ' PFN_Tipo is compared with the Decimal literal 1D. A blank Puerto_Epelsa skips the
            ' port format check entirely, so only a non-blank port is validated.
            If ScaleConfig.PFN_Tipo = 1D AndAlso ScaleConfig.Puerto_Epelsa.Trim <> "" Then
                Dim PuertoEpelsa As Integer = 0
                ' A numeric port must lie between 0 and 65535, both ends allowed. Anything that
                ' does not parse as an Integer must start with "COM" in any letter case. For
                ' example "9100" and "com3" pass, while "70000" and "LPT1" fail. TryParse accepts
                ' spaces around a number, but StartsWith sees the untrimmed value, so " COM1"
                ' fails.
                If Integer.TryParse(ScaleConfig.Puerto_Epelsa, PuertoEpelsa) Then
                    If PuertoEpelsa < 0 OrElse PuertoEpelsa > 65535 Then
                        ActivaError("")
                    End If
                Else
                    If Not (ScaleConfig.Puerto_Epelsa.ToUpper.StartsWith("COM")) Then
                        ActivaError("")
                    End If
                End If
            End If
        End If
        ' This check bypasses PuedoValidar and runs only when the edited column is
        ' Fichero_CadenaActivacion_Emisor. It sets ParamError for values 1 to 9 inclusive, so 5 is
        ' flagged while 0 and 10 pass.
        If Columna.ColumnName = "Fichero_CadenaActivacion_Emisor" Then
            If ScaleConfig.Fichero_CadenaActivacion_Emisor > 0 AndAlso ScaleConfig.Fichero_CadenaActivacion_Emisor < 10 Then
                ParamError = Traducs.Traducs.Traduc(13931)
            End If
        End If

        ' Same 1 to 9 check for the receptor column, with the same message.
        If Columna.ColumnName = "Fichero_CadenaActivacion_Receptor" Then
            If ScaleConfig.Fichero_CadenaActivacion_Receptor > 0 AndAlso ScaleConfig.Fichero_CadenaActivacion_Receptor < 10 Then
                ParamError = Traducs.Traducs.Traduc(13931)
            End If
        End If

        ' Layout 2 needs a non-zero receptor value. Combined with the range check above, a
        ' receptor value under layout 2 clears both checks only if it is 10 or more.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(13932), "Fichero_Tipo_Balanza", "Fichero_CadenaActivacion_Receptor") Then
            If ScaleConfig.Fichero_Tipo_Balanza = 2 AndAlso ScaleConfig.Fichero_CadenaActivacion_Receptor = 0 Then
                ActivaError("")
            End If
        End If

        ' Layout 1 needs a non-zero Digitos_Plu_FicheroDibal; other layouts leave that column
        ' unchecked.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(21101), "Fichero_Tipo_Balanza", "Digitos_Plu_FicheroDibal") Then
            If ScaleConfig.Fichero_Tipo_Balanza = 1 AndAlso ScaleConfig.Digitos_Plu_FicheroDibal = 0 Then
                ActivaError("")
            End If
        End If

        ' When Fichero_Tipo_Balanza_Emisor is 1, the emitter activation value must be non-zero,
        ' and by the range check above it must also be outside 1 to 9.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(13932), "Fichero_Tipo_Balanza_Emisor", "Fichero_CadenaActivacion_Emisor") Then
            If ScaleConfig.Fichero_Tipo_Balanza_Emisor = 1 AndAlso ScaleConfig.Fichero_CadenaActivacion_Emisor = 0 Then
                ActivaError("")
            End If
        End If

        ' Together with the next rule, this bounds Tiempo_Espera_Display to 0..10000 inclusive,
        ' each bound with its own message. For example, -1 fails this rule and 10001 fails the
        ' next.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(21098), "Tiempo_Espera_Display") Then
            If ScaleConfig.Tiempo_Espera_Display < 0 Then
                ActivaError("")
            End If
        End If

        ' The message is formatted with 10, while the comparison uses 10000.
        If PuedoValidar(FilaActual, Columna, String.Format(Traducs.Traducs.Traduc(21099), 10), "Tiempo_Espera_Display") Then
            If ScaleConfig.Tiempo_Espera_Display > 10000 Then
                ActivaError("")
            End If
        End If

        ' A linked scale type of 4 needs a non-blank Ruta_Ipesa; whitespace alone counts as blank
        ' because of Trim.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(21100), "Tipo_Balanza_Enlazada", "Ruta_Ipesa") Then
            If ScaleConfig.Tipo_Balanza_Enlazada = 4 AndAlso ScaleConfig.Ruta_Ipesa.Trim = "" Then
                ActivaError("")
            End If
        End If

        ' A linked scale type of 5 needs a non-zero Homolog_TipoBalanza, which is the value that
        ' the rules below branch on.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(21097), "Tipo_Balanza_Enlazada", "Homolog_TipoBalanza") Then
            If ScaleConfig.Tipo_Balanza_Enlazada = 5 AndAlso ScaleConfig.Homolog_TipoBalanza = 0 Then
                ActivaError("")
            End If
        End If

        ' The rules from here on apply only when Homolog_TipoBalanza is 2; any other value leaves
        ' these fields unchecked. The COM number must be 1 to 99 inclusive, so 0 and 100 fail.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(21096), "Homolog_TipoBalanza", "Homolog_COM_Numero") Then
            If ScaleConfig.Homolog_TipoBalanza = 2 Then
                If ScaleConfig.Homolog_COM_Numero <= 0 OrElse ScaleConfig.Homolog_COM_Numero > 99 Then
                    ActivaError("")
                End If
            End If
        End If

        ' The baud value must be 1 to 999999 inclusive when Homolog_TipoBalanza is 2.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(21095), "Homolog_TipoBalanza", "Homolog_COM_Velocidad") Then
            If ScaleConfig.Homolog_TipoBalanza = 2 Then
                If ScaleConfig.Homolog_COM_Velocidad <= 0 OrElse ScaleConfig.Homolog_COM_Velocidad > 999999 Then
                    ActivaError("")
                End If
            End If
        End If

        ' The first maximum weight must be 1 to 99999 inclusive.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(21094), "Homolog_TipoBalanza", "Homolog_Ext_PesoMax1") Then
            If ScaleConfig.Homolog_TipoBalanza = 2 Then
                If ScaleConfig.Homolog_Ext_PesoMax1 <= 0 OrElse ScaleConfig.Homolog_Ext_PesoMax1 > 99999 Then
                    ActivaError("")
                End If
            End If
        End If

        ' The minimum weight must be 1 to 999 inclusive.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(21093), "Homolog_TipoBalanza", "Homolog_Ext_PesoMin") Then
            If ScaleConfig.Homolog_TipoBalanza = 2 Then
                If ScaleConfig.Homolog_Ext_PesoMin <= 0 OrElse ScaleConfig.Homolog_Ext_PesoMin > 999 Then
                    ActivaError("")
                End If
            End If
        End If

        ' The first step value must be 1 to 999 inclusive.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(21092), "Homolog_TipoBalanza", "Homolog_Ext_Escalon1") Then
            If ScaleConfig.Homolog_TipoBalanza = 2 Then
                If ScaleConfig.Homolog_Ext_Escalon1 <= 0 OrElse ScaleConfig.Homolog_Ext_Escalon1 > 999 Then
                    ActivaError("")
                End If
            End If
        End If

        ' The tare must be 1 to 99999 inclusive; zero fails like every other field in this group.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(21091), "Homolog_TipoBalanza", "Homolog_Ext_Tara") Then
            If ScaleConfig.Homolog_TipoBalanza = 2 Then
                If ScaleConfig.Homolog_Ext_Tara <= 0 OrElse ScaleConfig.Homolog_Ext_Tara > 99999 Then
                    ActivaError("")
                End If
            End If
        End If
    End Sub

End Class
Partial Public Class GroupHeaderValidator
    Inherits zMantenimiento

    ''' <summary>
    ''' Typed view of the group configuration row, set by EnlaceTipadoCabecera and read, and in
    ''' places written, by ValidarCampoCabecera.
    ''' </summary>
    Public GroupConfig As CapaDatos.DsConfigGalvonia.Config_GalvoniaRow

    Public Sub New()
        ' Binds the base class to a new, empty Config_Galvonia table; the column names used below
        ' belong to that schema.
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsConfigGalvonia.Config_GalvoniaDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ' Implicit downcast from DataRow; a row of another table type throws InvalidCastException
        ' here.
        GroupConfig = dr
    End Sub

    ''' <summary>
    ''' Rules cover three groups (G1 to G3) and nine obligatory slots. ValorCelda is never read, and
    ''' the comensales rules at the end change GroupConfig instead of reporting.
    ''' </summary>
    Protected Overrides Sub ValidarCampoCabecera(ByRef Columna As DataColumn, ByRef FilaActual As DataRow, ByRef ValorCelda As Object, ByRef ParamError As String)
        ' At least one of the three groups must be active; the rule fires only when all three
        ' flags are False.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6884), "G1_Grupo_Activo", "G2_Grupo_Activo", "G3_Grupo_Activo") Then
            If Not GroupConfig.G1_Grupo_Activo AndAlso Not GroupConfig.G2_Grupo_Activo AndAlso Not GroupConfig.G3_Grupo_Activo Then
                ActivaError("")
            End If
        End If

        ' Per-column check outside PuedoValidar. Values 0 to 3 pass, and later rules tie 1, 2 and
        ' 3 to G1, G2 and G3_Grupo_Activo; 4 sets ParamError.
        If Columna.ColumnName = "Grupo_Obligatorio1" Then
            If GroupConfig.Grupo_Obligatorio1 > 3 Then
                ParamError = Traducs.Traducs.Traduc(6885)
            End If
        End If
        ' Slots 2 to 9 repeat the slot 1 check, each running only when the edited column is that
        ' slot.
        If Columna.ColumnName = "Grupo_Obligatorio2" Then
            If GroupConfig.Grupo_Obligatorio2 > 3 Then
                ParamError = Traducs.Traducs.Traduc(6885)
            End If
        End If
        If Columna.ColumnName = "Grupo_Obligatorio3" Then
            If GroupConfig.Grupo_Obligatorio3 > 3 Then
                ParamError = Traducs.Traducs.Traduc(6885)
            End If
        End If
        If Columna.ColumnName = "Grupo_Obligatorio4" Then
            If GroupConfig.Grupo_Obligatorio4 > 3 Then
                ParamError = Traducs.Traducs.Traduc(6885)
            End If
        End If
        If Columna.ColumnName = "Grupo_Obligatorio5" Then
            If GroupConfig.Grupo_Obligatorio5 > 3 Then
                ParamError = Traducs.Traducs.Traduc(6885)
            End If
        End If
        If Columna.ColumnName = "Grupo_Obligatorio6" Then
            If GroupConfig.Grupo_Obligatorio6 > 3 Then
                ParamError = Traducs.Traducs.Traduc(6885)
            End If
        End If
        If Columna.ColumnName = "Grupo_Obligatorio7" Then
            If GroupConfig.Grupo_Obligatorio7 > 3 Then
                ParamError = Traducs.Traducs.Traduc(6885)
            End If
        End If
        If Columna.ColumnName = "Grupo_Obligatorio8" Then
            If GroupConfig.Grupo_Obligatorio8 > 3 Then
                ParamError = Traducs.Traducs.Traduc(6885)
            End If
        End If
        If Columna.ColumnName = "Grupo_Obligatorio9" Then
            If GroupConfig.Grupo_Obligatorio9 > 3 Then
                ParamError = Traducs.Traducs.Traduc(6885)
            End If
        End If

        ' An active group must have exactly one of Ticket_Barra and Ticket_Mesa set. Both True
        ' trips the first test and both False trips the second, so at most one ActivaError call
        ' happens per group. An inactive group is not checked.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6886), "G1_Grupo_Activo", "G1_Ticket_Barra", "G1_Ticket_Mesa") Then
            If GroupConfig.G1_Grupo_Activo Then
                If GroupConfig.G1_Ticket_Barra And GroupConfig.G1_Ticket_Mesa Then
                    ActivaError("")
                End If
                ' Not binds tighter than And, so this reads as (Not Barra) And (Not Mesa).
                If Not GroupConfig.G1_Ticket_Barra And Not GroupConfig.G1_Ticket_Mesa Then
                    ActivaError("")
                End If
            End If
        End If
        ' Same exactly-one rule for group 2.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6886), "G2_Grupo_Activo", "G2_Ticket_Barra", "G2_Ticket_Mesa") Then
            If GroupConfig.G2_Grupo_Activo Then
                If GroupConfig.G2_Ticket_Barra And GroupConfig.G2_Ticket_Mesa Then
                    ActivaError("")
                End If
                If Not GroupConfig.G2_Ticket_Barra And Not GroupConfig.G2_Ticket_Mesa Then
                    ActivaError("")
                End If
            End If
        End If
        ' Same exactly-one rule for group 3.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6886), "G3_Grupo_Activo", "G3_Ticket_Barra", "G3_Ticket_Mesa") Then
            If GroupConfig.G3_Grupo_Activo Then
                If GroupConfig.G3_Ticket_Barra And GroupConfig.G3_Ticket_Mesa Then
                    ActivaError("")
                End If
                If Not GroupConfig.G3_Ticket_Barra And Not GroupConfig.G3_Ticket_Mesa Then
                    ActivaError("")
                End If
            End If
        End If

        ' This check never reads G1_Grupo_Activo, so repeated rooms are reported whether or not
        ' group 1 is active. The LimpiarSalonesRepetidos call opens each group's run of five
        ' values. vgHayRepetidosEnListaSalones is read only after all five have been passed, so keep that
        ' order if a room slot is added.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6887), "G1_Grupo_Activo", "G1_Salon1", "G1_Salon2", "G1_Salon3", "G1_Salon4", "G1_Salon5") Then
            LimpiarSalonesRepetidos()
            SalonRepetido(GroupConfig.G1_Salon1)
            SalonRepetido(GroupConfig.G1_Salon2)
            SalonRepetido(GroupConfig.G1_Salon3)
            SalonRepetido(GroupConfig.G1_Salon4)
            SalonRepetido(GroupConfig.G1_Salon5)
            If vgHayRepetidosEnListaSalones Then
                ActivaError("")
            End If
        End If

        ' Group 2 runs the same LimpiarSalonesRepetidos-then-five sequence; like group 1, it lists
        ' G2_Grupo_Activo without reading it.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6887), "G2_Grupo_Activo", "G2_Salon1", "G2_Salon2", "G2_Salon3", "G2_Salon4", "G2_Salon5") Then
            LimpiarSalonesRepetidos()
            SalonRepetido(GroupConfig.G2_Salon1)
            SalonRepetido(GroupConfig.G2_Salon2)
            SalonRepetido(GroupConfig.G2_Salon3)
            SalonRepetido(GroupConfig.G2_Salon4)
            SalonRepetido(GroupConfig.G2_Salon5)
            If vgHayRepetidosEnListaSalones Then
                ActivaError("")
            End If
        End If

        ' Group 3 repeats the sequence on its own five room slots.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6887), "G3_Grupo_Activo", "G3_Salon1", "G3_Salon2", "G3_Salon3", "G3_Salon4", "G3_Salon5") Then
            LimpiarSalonesRepetidos()
            SalonRepetido(GroupConfig.G3_Salon1)
            SalonRepetido(GroupConfig.G3_Salon2)
            SalonRepetido(GroupConfig.G3_Salon3)
            SalonRepetido(GroupConfig.G3_Salon4)
            SalonRepetido(GroupConfig.G3_Salon5)
            If vgHayRepetidosEnListaSalones Then
                ActivaError("")
            End If
        End If

        ' An active group needs at least one room. The five slot values are summed and the rule
        ' fires on a total of 0. Example: 0,0,0,0,0 fails, while 0,0,7,0,0 totals 7 and passes.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6888), "G1_Grupo_Activo", "G1_Salon1", "G1_Salon2", "G1_Salon3", "G1_Salon4", "G1_Salon5") Then
            If GroupConfig.G1_Grupo_Activo AndAlso GroupConfig.G1_Salon1 + GroupConfig.G1_Salon2 + GroupConfig.G1_Salon3 + GroupConfig.G1_Salon4 + GroupConfig.G1_Salon5 = 0 Then
                ActivaError("")
            End If
        End If
        ' Same room-presence rule for group 2.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6888), "G2_Grupo_Activo", "G2_Salon1", "G2_Salon2", "G2_Salon3", "G2_Salon4", "G2_Salon5") Then
            If GroupConfig.G2_Grupo_Activo AndAlso GroupConfig.G2_Salon1 + GroupConfig.G2_Salon2 + GroupConfig.G2_Salon3 + GroupConfig.G2_Salon4 + GroupConfig.G2_Salon5 = 0 Then
                ActivaError("")
            End If
        End If
        ' Same room-presence rule for group 3.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6888), "G3_Grupo_Activo", "G3_Salon1", "G3_Salon2", "G3_Salon3", "G3_Salon4", "G3_Salon5") Then
            If GroupConfig.G3_Grupo_Activo AndAlso GroupConfig.G3_Salon1 + GroupConfig.G3_Salon2 + GroupConfig.G3_Salon3 + GroupConfig.G3_Salon4 + GroupConfig.G3_Salon5 = 0 Then
                ActivaError("")
            End If
        End If

        ' Any obligatory slot holding 1 needs group 1 active. All nine slots share message 6889,
        ' and a slot holding 2 or 3 is ignored here.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6889), "G1_Grupo_Activo", "Grupo_Obligatorio1") Then
            If GroupConfig.Grupo_Obligatorio1 = 1 AndAlso Not GroupConfig.G1_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6889), "G1_Grupo_Activo", "Grupo_Obligatorio2") Then
            If GroupConfig.Grupo_Obligatorio2 = 1 AndAlso Not GroupConfig.G1_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6889), "G1_Grupo_Activo", "Grupo_Obligatorio3") Then
            If GroupConfig.Grupo_Obligatorio3 = 1 AndAlso Not GroupConfig.G1_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6889), "G1_Grupo_Activo", "Grupo_Obligatorio4") Then
            If GroupConfig.Grupo_Obligatorio4 = 1 AndAlso Not GroupConfig.G1_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6889), "G1_Grupo_Activo", "Grupo_Obligatorio5") Then
            If GroupConfig.Grupo_Obligatorio5 = 1 AndAlso Not GroupConfig.G1_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6889), "G1_Grupo_Activo", "Grupo_Obligatorio6") Then
            If GroupConfig.Grupo_Obligatorio6 = 1 AndAlso Not GroupConfig.G1_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6889), "G1_Grupo_Activo", "Grupo_Obligatorio7") Then
            If GroupConfig.Grupo_Obligatorio7 = 1 AndAlso Not GroupConfig.G1_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6889), "G1_Grupo_Activo", "Grupo_Obligatorio8") Then
            If GroupConfig.Grupo_Obligatorio8 = 1 AndAlso Not GroupConfig.G1_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6889), "G1_Grupo_Activo", "Grupo_Obligatorio9") Then
            If GroupConfig.Grupo_Obligatorio9 = 1 AndAlso Not GroupConfig.G1_Grupo_Activo Then
                ActivaError("")
            End If
        End If

        ' An active group 1 needs a profile number above 0. Message 6890 is shared with the
        ' matching group 2 and group 3 rules.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6890), "G1_Grupo_Activo", "G1_Num_Perfil_DepArt") Then
            If GroupConfig.G1_Grupo_Activo AndAlso GroupConfig.G1_Num_Perfil_DepArt <= 0 Then
                ActivaError("")
            End If
        End If

        ' Any slot holding 2 needs group 2 active, under message 6891.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6891), "G2_Grupo_Activo", "Grupo_Obligatorio1") Then
            If GroupConfig.Grupo_Obligatorio1 = 2 AndAlso Not GroupConfig.G2_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6891), "G2_Grupo_Activo", "Grupo_Obligatorio2") Then
            If GroupConfig.Grupo_Obligatorio2 = 2 AndAlso Not GroupConfig.G2_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6891), "G2_Grupo_Activo", "Grupo_Obligatorio3") Then
            If GroupConfig.Grupo_Obligatorio3 = 2 AndAlso Not GroupConfig.G2_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6891), "G2_Grupo_Activo", "Grupo_Obligatorio4") Then
            If GroupConfig.Grupo_Obligatorio4 = 2 AndAlso Not GroupConfig.G2_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6891), "G2_Grupo_Activo", "Grupo_Obligatorio5") Then
            If GroupConfig.Grupo_Obligatorio5 = 2 AndAlso Not GroupConfig.G2_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6891), "G2_Grupo_Activo", "Grupo_Obligatorio6") Then
            If GroupConfig.Grupo_Obligatorio6 = 2 AndAlso Not GroupConfig.G2_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6891), "G2_Grupo_Activo", "Grupo_Obligatorio7") Then
            If GroupConfig.Grupo_Obligatorio7 = 2 AndAlso Not GroupConfig.G2_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6891), "G2_Grupo_Activo", "Grupo_Obligatorio8") Then
            If GroupConfig.Grupo_Obligatorio8 = 2 AndAlso Not GroupConfig.G2_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6891), "G2_Grupo_Activo", "Grupo_Obligatorio9") Then
            If GroupConfig.Grupo_Obligatorio9 = 2 AndAlso Not GroupConfig.G2_Grupo_Activo Then
                ActivaError("")
            End If
        End If

        ' An active group 2 needs a profile number above 0.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6890), "G2_Grupo_Activo", "G2_Num_Perfil_DepArt") Then
            If GroupConfig.G2_Grupo_Activo AndAlso GroupConfig.G2_Num_Perfil_DepArt <= 0 Then
                ActivaError("")
            End If
        End If

        ' Any slot holding 3 needs group 3 active, under message 6894. For example,
        ' Grupo_Obligatorio4 = 3 with G3 inactive is an error, and the group 1 and 2 rules stay
        ' silent because the value is neither 1 nor 2.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6894), "G3_Grupo_Activo", "Grupo_Obligatorio1") Then
            If GroupConfig.Grupo_Obligatorio1 = 3 AndAlso Not GroupConfig.G3_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6894), "G3_Grupo_Activo", "Grupo_Obligatorio2") Then
            If GroupConfig.Grupo_Obligatorio2 = 3 AndAlso Not GroupConfig.G3_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6894), "G3_Grupo_Activo", "Grupo_Obligatorio3") Then
            If GroupConfig.Grupo_Obligatorio3 = 3 AndAlso Not GroupConfig.G3_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6894), "G3_Grupo_Activo", "Grupo_Obligatorio4") Then
            If GroupConfig.Grupo_Obligatorio4 = 3 AndAlso Not GroupConfig.G3_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6894), "G3_Grupo_Activo", "Grupo_Obligatorio5") Then
            If GroupConfig.Grupo_Obligatorio5 = 3 AndAlso Not GroupConfig.G3_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6894), "G3_Grupo_Activo", "Grupo_Obligatorio6") Then
            If GroupConfig.Grupo_Obligatorio6 = 3 AndAlso Not GroupConfig.G3_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6894), "G3_Grupo_Activo", "Grupo_Obligatorio7") Then
            If GroupConfig.Grupo_Obligatorio7 = 3 AndAlso Not GroupConfig.G3_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6894), "G3_Grupo_Activo", "Grupo_Obligatorio8") Then
            If GroupConfig.Grupo_Obligatorio8 = 3 AndAlso Not GroupConfig.G3_Grupo_Activo Then
                ActivaError("")
            End If
        End If
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6894), "G3_Grupo_Activo", "Grupo_Obligatorio9") Then
            If GroupConfig.Grupo_Obligatorio9 = 3 AndAlso Not GroupConfig.G3_Grupo_Activo Then
                ActivaError("")
            End If
        End If

        ' An active group 3 needs a profile number above 0.
        If PuedoValidar(FilaActual, Columna, Traducs.Traducs.Traduc(6890), "G3_Grupo_Activo", "G3_Num_Perfil_DepArt") Then
            If GroupConfig.G3_Grupo_Activo AndAlso GroupConfig.G3_Num_Perfil_DepArt <= 0 Then
                ActivaError("")
            End If
        End If

        ' This is a correction, not a check: PuedoValidar gets an empty message and nothing calls
        ' ActivaError. An obligatory comensales entry forces G1_Peticion_Comensales to True on the
        ' row. The flag is only ever turned on here, never cleared.
        If PuedoValidar(FilaActual, Columna, "", "G1_Obligatorio_EntrarComensales", "G1_Peticion_Comensales") Then
            If GroupConfig.G1_Obligatorio_EntrarComensales Then
                GroupConfig.G1_Peticion_Comensales = True
            End If
        End If

        ' Same forced flag for group 2.
        If PuedoValidar(FilaActual, Columna, "", "G2_Obligatorio_EntrarComensales", "G2_Peticion_Comensales") Then
            If GroupConfig.G2_Obligatorio_EntrarComensales Then
                GroupConfig.G2_Peticion_Comensales = True
            End If
        End If

        ' Same forced flag for group 3.
        If PuedoValidar(FilaActual, Columna, "", "G3_Obligatorio_EntrarComensales", "G3_Peticion_Comensales") Then
            If GroupConfig.G3_Obligatorio_EntrarComensales Then
                GroupConfig.G3_Peticion_Comensales = True
            End If
        End If

    End Sub

End Class
