Imports CapaDatos.DsColoresTpv
Imports CapaUtil.zMantenimiento

''' <summary>
''' Holds twelve fixed colour schemes keyed by the codes 91 to 102. Each scheme is written out in
''' full in its own block with no shared values, so a change meant for several schemes has to be
''' made in each block. Schemes come in near-identical pairs (92 and 93, 94 and 95, 96 and 97, 98
''' and 99), and the comments on each block list where a pair differs.
''' </summary>
Public Class TpvColorThemes
    Inherits CapaUtil.zMantenimiento

    Public ScreenTheme As ColoresTpvRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New ColoresTpvDataTable)
        EnlaceLineas(1, New ColoresTpv_LineasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ScreenTheme = dr
    End Sub

    ''' <summary>
    ''' Applies the scheme for the code passed in. It writes every ScreenTheme field the scheme
    ''' covers and appends three rows to Lin(1) whose Codigo is that code, one for each Tecla value
    ''' 0, 1 and 2. Only codes 91 to 102 are handled. Any other value leaves ScreenTheme exactly as
    ''' it was and adds no rows. Calling twice with the same code appends three more rows, because
    ''' nothing here removes rows already in Lin(1) for that Codigo.
    ''' </summary>
    Public Sub ApplyTheme(codigo As Integer)
        Dim CodigoColor As Integer = codigo

        ' The twelve blocks are separate If statements rather than ElseIf, but each tests a
        ' different constant, so at most one of them runs for a given code. Scheme 91 is the only
        ' one whose button rows use Apariencia 0, RadioEsquinas 4 and Tamanyo_Borde 3; every other
        ' scheme uses 1, 20 and 1.
        If CodigoColor = 91 Then 'Colores Planos
            'CONFIGURACIÓN GENERAL
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 55295 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 8421376 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 49344 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 49344 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 49344 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_Calculadora_Fondo = 182 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ScreenTheme.Color_Calculadora_PantallaFondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ScreenTheme.Color_Calculadora_PantallaTexto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ScreenTheme.Color_Subtotal_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ScreenTheme.Color_Subtotal_Texto = 65280 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 49344 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 12648447 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 182 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 36095 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Color_ComandaSubopcion_Texto = 14745599 'columna=3  [ bytes=1  Valor por defecto=14745599] Fuente panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ' Every scheme from 91 to 99 sets 8 here, below the default of 9 quoted in the field
            ' comment.
            ScreenTheme.Tamanyo_Letra_Comanda = 8 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 12648447 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ' Scheme 91 is the only scheme whose even and odd grid rows get different backgrounds.
            ' The three grids each use a different pair: the order grid uses 12648447 and
            ' 10551295, the comments grid 8454143 and 10551295, and the add-on grid 10551295 and
            ' 12648447. In every other scheme FondoRow and FondoRowAlternate are equal.
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 10551295 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComanda_FondoRowSelected = 2138367 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComanda_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 0 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 7059389 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 23644 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 12648447 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 49344 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 43200 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 16576 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 6316032 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_ContenedorComent = 32896 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 8454143 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 10551295 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 33023 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 20560 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 12648447 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 49344 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN SUPLEMENTOS
            ScreenTheme.Color_Suplementos_Panel = 32896 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 16448 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 6316032 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 32896 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 10551295 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 12648447 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 2138367 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 32896 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 12648447 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 49344 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_TipoLayout = 0 'Tipo de Layout de la comanda 0-Clásico-Com/Can    ; 1-ShortList  'columna=3  [ bytes=1  Valor por defecto=0          ]
            ScreenTheme.ComandaApariencia_MostrarCabecera = True 'Mostrar cabecera de columnas (Com.,Cant.,PLU.,Descripcion,etc...)
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8 'Tamanyo Fuente para la Descripcion. Ejem: Reparte,terraza,cocina,etc...           'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos      'columna=3  [ bytes=1  Valor por defecto=10          ]
            ' Every scheme replaces ComandaLayoutSerializado with a zero-length array, not
            ' Nothing. Applying any scheme therefore drops whatever serialized order-ticket layout
            ' was stored before, even when the scheme chosen is the one already in use.
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}
            ''COLORES BOTONES
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0 'columna=3  [ bytes=1  Valor por defecto=0          ] 
            ScreenTheme.Color_BordeTecla_Comentarios = 0
            ScreenTheme.Color_BordeTecla_Suplementos = 0
            ' The three PorcentajeRadio values are 50 in schemes 91, 93, 95, 97 and 99. They are
            ' 18 in 94, 96, 98, 100, 101 and 102. Scheme 92 uses 21, 18 and 18.
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 50 'columna=3  [ bytes=1  Valor por defecto=100        ] 
            ScreenTheme.PorcentajeRadio_Comentarios = 50 'columna=3  [ bytes=1  Valor por defecto=100        ]
            ScreenTheme.PorcentajeRadio_Suplementos = 50 'columna=3  [ bytes=1  Valor por defecto=100        ]

            ' Each button row is made with Lin(1).NewRow, filled, and only then attached with
            ' Rows.Add. Codigo ties the row to this scheme's code. Tecla 0, 1 and 2 line up in
            ' order with the three Color_BordeTecla and PorcentajeRadio fields set just above
            ' (articles and departments, comments, add-ons).
            Dim filaBT1 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT1.Codigo = CodigoColor
            ' Linea is worked out again for every row, after the previous row has already gone
            ' into Lin(1) through Rows.Add. Keep each Rows.Add ahead of the next
            ' Lineas_MaximoValorEntero call. If the three rows were filled first and added
            ' together at the end, all three would be numbered from the same table state.
            filaBT1.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT1.Tecla = 0
            filaBT1.Apariencia = 0 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            ' RadioEsquinas is 4 here against 20 in every other scheme, and Tamanyo_Borde is 3
            ' against 1. All three rows of scheme 91 carry the same values apart from Tecla and
            ' Linea.
            filaBT1.RadioEsquinas = 4
            filaBT1.Tamanyo_Borde = 3 'Normal='Line-3D='sPen.Width=1
            filaBT1.Color_Borde = 5397343
            filaBT1.Color_Texto = 2171169
            filaBT1.Color_Interior = 10860995
            filaBT1.Color_Interior_Degradado = False
            filaBT1.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT1)

            filaBT1 = Lin(1).NewRow
            filaBT1.Codigo = CodigoColor
            filaBT1.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT1.Tecla = 1
            filaBT1.Apariencia = 0 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT1.RadioEsquinas = 4
            filaBT1.Tamanyo_Borde = 3 'Normal='Line-3D='sPen.Width=1
            filaBT1.Color_Borde = 5397343
            filaBT1.Color_Texto = 2171169
            filaBT1.Color_Interior = 10860995
            filaBT1.Color_Interior_Degradado = False
            filaBT1.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT1)

            filaBT1 = Lin(1).NewRow
            filaBT1.Codigo = CodigoColor
            filaBT1.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT1.Tecla = 2
            filaBT1.Apariencia = 0 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT1.RadioEsquinas = 4
            filaBT1.Tamanyo_Borde = 3 'Normal='Line-3D='sPen.Width=1
            filaBT1.Color_Borde = 5397343
            filaBT1.Color_Texto = 2171169
            filaBT1.Color_Interior = 10860995
            filaBT1.Color_Interior_Degradado = False
            filaBT1.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT1)
        End If


        ' Scheme 92 matches scheme 93 field for field and row for row. The only difference is the
        ' PorcentajeRadio values: 21, 18 and 18 here against 50, 50 and 50 in 93. Keep the two
        ' blocks in step when changing either one.
        If CodigoColor = 92 Then 'Colores Planos Gris-Azul
            'CONFIGURACIÓN GENERAL
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 11788021 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 12640511 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 14478588 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 14478588 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 12640511 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_Calculadora_Fondo = 12640511 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ScreenTheme.Color_Calculadora_PantallaFondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ' Schemes 92 and 93 store the negative integer -16777215 here and in
            ' Color_ComandaInfo_Texto. This is the same value the field comment gives as the
            ' default. Every other scheme stores a non-negative value in these two fields.
            ScreenTheme.Color_Calculadora_PantallaTexto = -16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ScreenTheme.Color_Subtotal_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ScreenTheme.Color_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 8831990 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 8438015 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 12640511 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 12640511 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = -16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 6333684 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Color_ComandaSubopcion_Texto = 14745599 'columna=3  [ bytes=1  Valor por defecto=14745599] Fuente panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Tamanyo_Letra_Comanda = 8 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComanda_FondoRowSelected = 11119017 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComanda_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 0 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 15792895 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 12640511 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 13882323 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 12640511 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_ContenedorComent = 14478588 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 11119017 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 12640511 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN SUPLEMENTOS
            ScreenTheme.Color_Suplementos_Panel = 13882323 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 11119017 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 11119017 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 12640511 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 14478588 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 11119017 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 8438015 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 16119285 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_TipoLayout = 0 'Tipo de Layout de la comanda 0-Clásico-Com/Can    ; 1-ShortList  'columna=3  [ bytes=1  Valor por defecto=0          ]
            ScreenTheme.ComandaApariencia_MostrarCabecera = True 'Mostrar cabecera de columnas (Com.,Cant.,PLU.,Descripcion,etc...)
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8 'Tamanyo Fuente para la Descripcion. Ejem: Reparte,terraza,cocina,etc..
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}
            ''COLORES BOTONES
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0 'columna=3  [ bytes=1  Valor por defecto=0          ] 
            ScreenTheme.Color_BordeTecla_Comentarios = 0
            ScreenTheme.Color_BordeTecla_Suplementos = 0
            ' This is the only scheme where the article and department keys get a different
            ' PorcentajeRadio from the comment and add-on keys: 21 against 18.
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 21 'columna=3  [ bytes=1  Valor por defecto=100        ] 
            ScreenTheme.PorcentajeRadio_Comentarios = 18 'columna=3  [ bytes=1  Valor por defecto=100        ]
            ScreenTheme.PorcentajeRadio_Suplementos = 18 'columna=3  [ bytes=1  Valor por defecto=100        ]

            ' For Tecla 0 the border and text share one value (5275647) over the interior
            ' 16774126. Tecla 1 and 2 share a second set: border 13882323, text 8421504 and
            ' interior 16777215. Scheme 101 reuses these same three rows.
            Dim filaBT2 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT2.Codigo = CodigoColor
            filaBT2.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT2.Tecla = 0
            filaBT2.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT2.RadioEsquinas = 20
            filaBT2.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT2.Color_Borde = 5275647
            filaBT2.Color_Texto = 5275647
            filaBT2.Color_Interior = 16774126
            filaBT2.Color_Interior_Degradado = False
            filaBT2.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT2)

            filaBT2 = Lin(1).NewRow
            filaBT2.Codigo = CodigoColor
            filaBT2.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT2.Tecla = 1
            filaBT2.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT2.RadioEsquinas = 20
            filaBT2.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT2.Color_Borde = 13882323
            filaBT2.Color_Texto = 8421504
            filaBT2.Color_Interior = 16777215
            filaBT2.Color_Interior_Degradado = False
            filaBT2.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT2)

            filaBT2 = Lin(1).NewRow
            filaBT2.Codigo = CodigoColor
            filaBT2.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT2.Tecla = 2
            filaBT2.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT2.RadioEsquinas = 20
            filaBT2.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT2.Color_Borde = 13882323
            filaBT2.Color_Texto = 8421504
            filaBT2.Color_Interior = 16777215
            filaBT2.Color_Interior_Degradado = False
            filaBT2.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT2)
        End If


        ' Scheme 93 is scheme 92 with all three PorcentajeRadio values raised to 50. Every other
        ' ScreenTheme field and all three button rows hold the same values as in 92.
        If CodigoColor = 93 Then 'Colores Planos Gris-Azul-3D
            'CONFIGURACIÓN GENERAL
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 11788021 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 12640511 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 14478588 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 14478588 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 12640511 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_Calculadora_Fondo = 12640511 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ScreenTheme.Color_Calculadora_PantallaFondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ScreenTheme.Color_Calculadora_PantallaTexto = -16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ScreenTheme.Color_Subtotal_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ScreenTheme.Color_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 8831990 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 8438015 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 12640511 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 12640511 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = -16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 6333684 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Color_ComandaSubopcion_Texto = 14745599 'columna=3  [ bytes=1  Valor por defecto=14745599] Fuente panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Tamanyo_Letra_Comanda = 8 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComanda_FondoRowSelected = 11119017 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComanda_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 0 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 15792895 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 12640511 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 13882323 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 12640511 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_ContenedorComent = 14478588 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 11119017 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 12640511 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN SUPLEMENTOS
            ScreenTheme.Color_Suplementos_Panel = 13882323 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 11119017 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 11119017 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 12640511 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 14478588 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 11119017 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 8438015 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 16119285 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_TipoLayout = 0 'Tipo de Layout de la comanda 0-Clásico-Com/Can    ; 1-ShortList  'columna=3  [ bytes=1  Valor por defecto=0          ]
            ScreenTheme.ComandaApariencia_MostrarCabecera = True 'Mostrar cabecera de columnas (Com.,Cant.,PLU.,Descripcion,etc...)
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8 'Tamanyo Fuente para la Descripcion. Ejem: Reparte,terraza,cocina,etc...           'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos      'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}
            ''COLORES BOTONES
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0 'columna=3  [ bytes=1  Valor por defecto=0          ] 
            ScreenTheme.Color_BordeTecla_Comentarios = 0
            ScreenTheme.Color_BordeTecla_Suplementos = 0
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 50 'columna=3  [ bytes=1  Valor por defecto=100        ] 
            ScreenTheme.PorcentajeRadio_Comentarios = 50 'columna=3  [ bytes=1  Valor por defecto=100        ]
            ScreenTheme.PorcentajeRadio_Suplementos = 50 'columna=3  [ bytes=1  Valor por defecto=100        ]

            ' The button rows are identical to those of schemes 92 and 101. A change to one set of
            ' rows that should apply to all of them must be made in each of the three blocks.
            Dim filaBT3 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT3.Codigo = CodigoColor
            filaBT3.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT3.Tecla = 0
            filaBT3.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT3.RadioEsquinas = 20
            filaBT3.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT3.Color_Borde = 5275647
            filaBT3.Color_Texto = 5275647
            filaBT3.Color_Interior = 16774126
            filaBT3.Color_Interior_Degradado = False
            filaBT3.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT3)

            filaBT3 = Lin(1).NewRow
            filaBT3.Codigo = CodigoColor
            filaBT3.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT3.Tecla = 1
            filaBT3.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT3.RadioEsquinas = 20
            filaBT3.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT3.Color_Borde = 13882323
            filaBT3.Color_Texto = 8421504
            filaBT3.Color_Interior = 16777215
            filaBT3.Color_Interior_Degradado = False
            filaBT3.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT3)

            filaBT3 = Lin(1).NewRow
            filaBT3.Codigo = CodigoColor
            filaBT3.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT3.Tecla = 2
            filaBT3.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT3.RadioEsquinas = 20
            filaBT3.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT3.Color_Borde = 13882323
            filaBT3.Color_Texto = 8421504
            filaBT3.Color_Interior = 16777215
            filaBT3.Color_Interior_Degradado = False
            filaBT3.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT3)
        End If


        ' Schemes 94 and 95 share their button rows and most colours. They differ in
        ' Color_Calculadora_Fondo, Color_LabelsInfo_Panel, Color_Comanda_Panel,
        ' Color_ComandaSubopcion_Texto, Color_Comentarios_Panel, both Titulo_Fondo colours
        ' (comments and add-ons) and PorcentajeRadio, which is 18 here and 50 in 95.
        If CodigoColor = 94 Then 'Colores Planos Naranjas
            'CONFIGURACIÓN GENERAL
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 16777215 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 16434594 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 16706795 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 16706795 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 16434594 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_Calculadora_Fondo = 16748574 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ScreenTheme.Color_Calculadora_PantallaFondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ScreenTheme.Color_Calculadora_PantallaTexto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ScreenTheme.Color_Subtotal_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ScreenTheme.Color_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 16490853 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 16706795 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 16706795 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 16748574 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = 16119285 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 14474460 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Color_ComandaSubopcion_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=14745599] Fuente panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Tamanyo_Letra_Comanda = 8 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComanda_FondoRowSelected = 11829830 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComanda_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 16777215 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 16777215 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 15570276 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 16775408 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 16748574 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 16421196 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 16434594 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_ContenedorComent = 16706795 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 11829830 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 15570276 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 16775408 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN SUPLEMENTOS
            ScreenTheme.Color_Suplementos_Panel = 16490853 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 16421196 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 16434594 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 16706795 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 11829830 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 15570276 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 16775408 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_TipoLayout = 0 'Tipo de Layout de la comanda 0-Clásico-Com/Can    ; 1-ShortList  'columna=3  [ bytes=1  Valor por defecto=0          ]
            ScreenTheme.ComandaApariencia_MostrarCabecera = True 'Mostrar cabecera de columnas (Com.,Cant.,PLU.,Descripcion,etc...)
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8 'Tamanyo Fuente para la Descripcion. Ejem: Reparte,terraza,cocina,etc...           'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos      'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}
            ''COLORES BOTONES
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0 'columna=3  [ bytes=1  Valor por defecto=0          ] 
            ' Schemes 94 and 95 are the only ones that set a non-zero border colour for the
            ' comment and add-on keys. The article and department key border stays 0 in every
            ' scheme.
            ScreenTheme.Color_BordeTecla_Comentarios = 16777215
            ScreenTheme.Color_BordeTecla_Suplementos = 16777215
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 18 'columna=3  [ bytes=1  Valor por defecto=100        ] 
            ScreenTheme.PorcentajeRadio_Comentarios = 18 'columna=3  [ bytes=1  Valor por defecto=100        ]
            ScreenTheme.PorcentajeRadio_Suplementos = 18 'columna=3  [ bytes=1  Valor por defecto=100        ]

            ' For Tecla 0, the border and text are both 16348729 over the interior 16774126. Tecla
            ' 1 and 2 keep the text 16348729 but switch to the border 13882323 and the interior
            ' 16777215. Schemes 95 and 100 use the same three rows.
            Dim filaBT4 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT4.Codigo = CodigoColor
            filaBT4.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT4.Tecla = 0
            filaBT4.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT4.RadioEsquinas = 20
            filaBT4.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT4.Color_Borde = 16348729
            filaBT4.Color_Texto = 16348729
            filaBT4.Color_Interior = 16774126
            filaBT4.Color_Interior_Degradado = False
            filaBT4.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT4)

            filaBT4 = Lin(1).NewRow
            filaBT4.Codigo = CodigoColor
            filaBT4.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT4.Tecla = 1
            filaBT4.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT4.RadioEsquinas = 20
            filaBT4.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT4.Color_Borde = 13882323
            filaBT4.Color_Texto = 16348729
            filaBT4.Color_Interior = 16777215
            filaBT4.Color_Interior_Degradado = False
            filaBT4.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT4)

            filaBT4 = Lin(1).NewRow
            filaBT4.Codigo = CodigoColor
            filaBT4.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT4.Tecla = 2
            filaBT4.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT4.RadioEsquinas = 20
            filaBT4.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT4.Color_Borde = 13882323
            filaBT4.Color_Texto = 16348729
            filaBT4.Color_Interior = 16777215
            filaBT4.Color_Interior_Degradado = False
            filaBT4.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT4)
        End If


        ' Scheme 95 is the "-3D" twin of 94. Beyond the colours listed on scheme 94, its only
        ' other change is PorcentajeRadio at 50. Its button rows match 94 exactly.
        If CodigoColor = 95 Then 'Colores Planos Naranjas-3D
            'CONFIGURACIÓN GENERAL
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 16777215 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 16434594 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 16706795 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 16706795 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 16434594 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_Calculadora_Fondo = 16752747 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ScreenTheme.Color_Calculadora_PantallaFondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ScreenTheme.Color_Calculadora_PantallaTexto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ScreenTheme.Color_Subtotal_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ScreenTheme.Color_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 16490853 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 16638167 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 16706795 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 16752747 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = 16119285 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 14474460 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ' Scheme 94 uses 0 here. This is one of the few fields where the two orange schemes
            ' part ways.
            ScreenTheme.Color_ComandaSubopcion_Texto = 6908265 'columna=3  [ bytes=1  Valor por defecto=14745599] Fuente panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Tamanyo_Letra_Comanda = 8 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComanda_FondoRowSelected = 11829830 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComanda_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 16777215 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 16777215 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 15570276 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 16775408 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 16752747 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 14772545 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 16434594 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_ContenedorComent = 16706795 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 11829830 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 15570276 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 16775408 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN SUPLEMENTOS
            ScreenTheme.Color_Suplementos_Panel = 16490853 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 14772545 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 16434594 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 16706795 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 11829830 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 15570276 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 16775408 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_TipoLayout = 0 'Tipo de Layout de la comanda 0-Clásico-Com/Can    ; 1-ShortList  'columna=3  [ bytes=1  Valor por defecto=0          ]
            ScreenTheme.ComandaApariencia_MostrarCabecera = True 'Mostrar cabecera de columnas (Com.,Cant.,PLU.,Descripcion,etc...)
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8 'Tamanyo Fuente para la Descripcion. Ejem: Reparte,terraza,cocina,etc...           'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos      'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}
            ''COLORES BOTONES
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0 'columna=3  [ bytes=1  Valor por defecto=0          ] 
            ScreenTheme.Color_BordeTecla_Comentarios = 16777215
            ScreenTheme.Color_BordeTecla_Suplementos = 16777215
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 50 'columna=3  [ bytes=1  Valor por defecto=100        ] 
            ScreenTheme.PorcentajeRadio_Comentarios = 50 'columna=3  [ bytes=1  Valor por defecto=100        ]
            ScreenTheme.PorcentajeRadio_Suplementos = 50 'columna=3  [ bytes=1  Valor por defecto=100        ]

            ' These rows must stay identical to scheme 94's rows if the two schemes are to look
            ' alike apart from key rounding.
            Dim filaBT5 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT5.Codigo = CodigoColor
            filaBT5.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT5.Tecla = 0
            filaBT5.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT5.RadioEsquinas = 20
            filaBT5.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT5.Color_Borde = 16348729
            filaBT5.Color_Texto = 16348729
            filaBT5.Color_Interior = 16774126
            filaBT5.Color_Interior_Degradado = False
            filaBT5.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT5)

            filaBT5 = Lin(1).NewRow
            filaBT5.Codigo = CodigoColor
            filaBT5.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT5.Tecla = 1
            filaBT5.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT5.RadioEsquinas = 20
            filaBT5.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT5.Color_Borde = 13882323
            filaBT5.Color_Texto = 16348729
            filaBT5.Color_Interior = 16777215
            filaBT5.Color_Interior_Degradado = False
            filaBT5.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT5)

            filaBT5 = Lin(1).NewRow
            filaBT5.Codigo = CodigoColor
            filaBT5.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT5.Tecla = 2
            filaBT5.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT5.RadioEsquinas = 20
            filaBT5.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT5.Color_Borde = 13882323
            filaBT5.Color_Texto = 16348729
            filaBT5.Color_Interior = 16777215
            filaBT5.Color_Interior_Degradado = False
            filaBT5.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT5)
        End If


        ' Schemes 96 and 97 differ only in Color_Subtotal_Fondo (0 here, 6908265 in 97) and in
        ' PorcentajeRadio (18 here, 50 in 97). Their button rows are identical.
        If CodigoColor = 96 Then 'Colores Planos Blancos
            'CONFIGURACIÓN GENERAL
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 12632256 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 12632256 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 14737632 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 14737632 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 12632256 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_Calculadora_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ScreenTheme.Color_Calculadora_PantallaFondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ScreenTheme.Color_Calculadora_PantallaTexto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ScreenTheme.Color_Subtotal_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ' In schemes 96 and 97 the subtotal text uses 16119285 rather than the 16777215 used
            ' by most other schemes.
            ScreenTheme.Color_Subtotal_Texto = 16119285 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 6908265 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 14737632 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 16777215 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 14737632 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 6333684 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Color_ComandaSubopcion_Texto = 16119285 'columna=3  [ bytes=1  Valor por defecto=14745599] Fuente panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Tamanyo_Letra_Comanda = 8 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComanda_FondoRowSelected = 12632256 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComanda_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 0 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 7059389 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 8421504 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 14474460 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 12632256 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_ContenedorComent = 14737632 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 12632256 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 4210752 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 13882323 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN SUPLEMENTOS
            ScreenTheme.Color_Suplementos_Panel = 14474460 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ' The add-on subtotal here has background 16119285 and text 0, which inverts the
            ' pairing used in schemes 91 to 95.
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 16119285 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 12632256 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 14737632 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 12632256 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 4210752 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 13882323 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_TipoLayout = 0 'Tipo de Layout de la comanda 0-Clásico-Com/Can    ; 1-ShortList  'columna=3  [ bytes=1  Valor por defecto=0          ]
            ScreenTheme.ComandaApariencia_MostrarCabecera = True 'Mostrar cabecera de columnas (Com.,Cant.,PLU.,Descripcion,etc...)
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8 'Tamanyo Fuente para la Descripcion. Ejem: Reparte,terraza,cocina,etc...           'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos      'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}
            ''COLORES BOTONES
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0 'columna=3  [ bytes=1  Valor por defecto=0          ] 
            ScreenTheme.Color_BordeTecla_Comentarios = 0
            ScreenTheme.Color_BordeTecla_Suplementos = 0
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 18 'columna=3  [ bytes=1  Valor por defecto=100        ] 
            ScreenTheme.PorcentajeRadio_Comentarios = 18 'columna=3  [ bytes=1  Valor por defecto=100        ]
            ScreenTheme.PorcentajeRadio_Suplementos = 18 'columna=3  [ bytes=1  Valor por defecto=100        ]

            ' All three rows share the text 0 and the interior 15921906. Only Color_Borde changes,
            ' going 0, 14474460 and 13882323 for Tecla 0, 1 and 2. Schemes 97 and 102 use these
            ' same rows.
            Dim filaBT6 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT6.Codigo = CodigoColor
            filaBT6.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT6.Tecla = 0
            filaBT6.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT6.RadioEsquinas = 20
            filaBT6.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT6.Color_Borde = 0
            filaBT6.Color_Texto = 0
            filaBT6.Color_Interior = 15921906
            filaBT6.Color_Interior_Degradado = False
            filaBT6.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT6)

            filaBT6 = Lin(1).NewRow
            filaBT6.Codigo = CodigoColor
            filaBT6.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT6.Tecla = 1
            filaBT6.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT6.RadioEsquinas = 20
            filaBT6.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT6.Color_Borde = 14474460
            filaBT6.Color_Texto = 0
            filaBT6.Color_Interior = 15921906
            filaBT6.Color_Interior_Degradado = False
            filaBT6.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT6)

            filaBT6 = Lin(1).NewRow
            filaBT6.Codigo = CodigoColor
            filaBT6.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT6.Tecla = 2
            filaBT6.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT6.RadioEsquinas = 20
            filaBT6.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT6.Color_Borde = 13882323
            filaBT6.Color_Texto = 0
            filaBT6.Color_Interior = 15921906
            filaBT6.Color_Interior_Degradado = False
            filaBT6.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT6)

        End If

        ' Scheme 97 is scheme 96 with Color_Subtotal_Fondo set to 6908265 and all three
        ' PorcentajeRadio values at 50. Everything else, including the button rows, is the same as
        ' in 96.
        If CodigoColor = 97 Then 'Colores Planos Blanco-3D
            'CONFIGURACIÓN GENERAL
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 12632256 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 12632256 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 14737632 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 14737632 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 12632256 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_Calculadora_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ScreenTheme.Color_Calculadora_PantallaFondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ScreenTheme.Color_Calculadora_PantallaTexto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ' This line is the only colour difference from scheme 96, which uses 0 here.
            ScreenTheme.Color_Subtotal_Fondo = 6908265 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ScreenTheme.Color_Subtotal_Texto = 16119285 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 6908265 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 14737632 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 16777215 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 14737632 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 6333684 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Color_ComandaSubopcion_Texto = 16119285 'columna=3  [ bytes=1  Valor por defecto=14745599] Fuente panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Tamanyo_Letra_Comanda = 8 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComanda_FondoRowSelected = 12632256 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComanda_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 0 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 7059389 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 8421504 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 14474460 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 12632256 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_ContenedorComent = 14737632 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 12632256 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 4210752 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 13882323 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN SUPLEMENTOS
            ScreenTheme.Color_Suplementos_Panel = 14474460 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 16119285 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 12632256 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 14737632 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 12632256 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 4210752 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 13882323 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_TipoLayout = 0 'Tipo de Layout de la comanda 0-Clásico-Com/Can    ; 1-ShortList  'columna=3  [ bytes=1  Valor por defecto=0          ]
            ScreenTheme.ComandaApariencia_MostrarCabecera = True 'Mostrar cabecera de columnas (Com.,Cant.,PLU.,Descripcion,etc...)
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8 'Tamanyo Fuente para la Descripcion. Ejem: Reparte,terraza,cocina,etc...           'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos      'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}
            ''COLORES BOTONES
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0 'columna=3  [ bytes=1  Valor por defecto=0          ] 
            ScreenTheme.Color_BordeTecla_Comentarios = 0
            ScreenTheme.Color_BordeTecla_Suplementos = 0
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 50 'columna=3  [ bytes=1  Valor por defecto=100        ] 
            ScreenTheme.PorcentajeRadio_Comentarios = 50 'columna=3  [ bytes=1  Valor por defecto=100        ]
            ScreenTheme.PorcentajeRadio_Suplementos = 50 'columna=3  [ bytes=1  Valor por defecto=100        ]

            ' These rows must match schemes 96 and 102 row for row if those schemes are to keep
            ' the same keys.
            Dim filaBT7 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT7.Codigo = CodigoColor
            filaBT7.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT7.Tecla = 0
            filaBT7.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT7.RadioEsquinas = 20
            filaBT7.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT7.Color_Borde = 0
            filaBT7.Color_Texto = 0
            filaBT7.Color_Interior = 15921906
            filaBT7.Color_Interior_Degradado = False
            filaBT7.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT7)

            filaBT7 = Lin(1).NewRow
            filaBT7.Codigo = CodigoColor
            filaBT7.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT7.Tecla = 1
            filaBT7.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT7.RadioEsquinas = 20
            filaBT7.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT7.Color_Borde = 14474460
            filaBT7.Color_Texto = 0
            filaBT7.Color_Interior = 15921906
            filaBT7.Color_Interior_Degradado = False
            filaBT7.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT7)

            filaBT7 = Lin(1).NewRow
            filaBT7.Codigo = CodigoColor
            filaBT7.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT7.Tecla = 2
            filaBT7.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT7.RadioEsquinas = 20
            filaBT7.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT7.Color_Borde = 13882323
            filaBT7.Color_Texto = 0
            filaBT7.Color_Interior = 15921906
            filaBT7.Color_Interior_Degradado = False
            filaBT7.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT7)
        End If


        ' Schemes 98 and 99 differ in Color_Calculadora_PantallaFondo, Color_Subtotal_Fondo,
        ' Color_ComandaInfo_Fondo, Color_Comentarios_ContenedorComent,
        ' Color_Suplementos_ContenedorSuplem and PorcentajeRadio (18 here, 50 in 99). Their button
        ' rows are identical.
        If CodigoColor = 98 Then 'Colores Planos Negros-Verdes
            'CONFIGURACIÓN GENERAL 
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 10526303 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 8947282 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 12565115 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 12565115 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 8947282 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_Calculadora_Fondo = 10526303 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ScreenTheme.Color_Calculadora_PantallaFondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ScreenTheme.Color_Calculadora_PantallaTexto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ScreenTheme.Color_Subtotal_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ScreenTheme.Color_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 8947282 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 10526303 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 15130800 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 10526303 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 0 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 10526303 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Color_ComandaSubopcion_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=14745599] Fuente panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Tamanyo_Letra_Comanda = 8 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComanda_FondoRowSelected = 15658671 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ' Schemes 98 and 99 are the only ones that draw selected-row text with 0 in all three
            ' grids. The other schemes use 16777215 in these fields.
            ScreenTheme.Color_GridComanda_TextoRowSelected = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 0 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 13422920 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 10526303 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 15128749 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 10526303 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 8947282 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 8947282 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_ContenedorComent = 12895359 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 15658671 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 10526303 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 15128749 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN SUPLEMENTOS
            ScreenTheme.Color_Suplementos_Panel = 10526303 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 8947282 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 14474460 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 8947282 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 12895359 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 15658671 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 10526303 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 15128749 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_TipoLayout = 0 'Tipo de Layout de la comanda 0-Clásico-Com/Can    ; 1-ShortList  'columna=3  [ bytes=1  Valor por defecto=0          ]
            ScreenTheme.ComandaApariencia_MostrarCabecera = True 'Mostrar cabecera de columnas (Com.,Cant.,PLU.,Descripcion,etc...)
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8 'Tamanyo Fuente para la Descripcion. Ejem: Reparte,terraza,cocina,etc...           'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos      'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}
            ''COLORES BOTONES
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0 'columna=3  [ bytes=1  Valor por defecto=0          ] 
            ScreenTheme.Color_BordeTecla_Comentarios = 0
            ScreenTheme.Color_BordeTecla_Suplementos = 0
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 18 'columna=3  [ bytes=1  Valor por defecto=100        ] 
            ScreenTheme.PorcentajeRadio_Comentarios = 18 'columna=3  [ bytes=1  Valor por defecto=100        ]
            ScreenTheme.PorcentajeRadio_Suplementos = 18 'columna=3  [ bytes=1  Valor por defecto=100        ]

            ' In schemes 98 and 99 all three rows carry the same values: border and text 32768
            ' over the interior 15794160. Only Tecla and Linea change from row to row.
            Dim filaBT8 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT8.Codigo = CodigoColor
            filaBT8.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT8.Tecla = 0
            filaBT8.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT8.RadioEsquinas = 20
            filaBT8.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT8.Color_Borde = 32768
            filaBT8.Color_Texto = 32768
            filaBT8.Color_Interior = 15794160
            filaBT8.Color_Interior_Degradado = False
            filaBT8.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT8)

            filaBT8 = Lin(1).NewRow
            filaBT8.Codigo = CodigoColor
            filaBT8.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT8.Tecla = 1
            filaBT8.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT8.RadioEsquinas = 20
            filaBT8.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT8.Color_Borde = 32768
            filaBT8.Color_Texto = 32768
            filaBT8.Color_Interior = 15794160
            filaBT8.Color_Interior_Degradado = False
            filaBT8.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT8)

            filaBT8 = Lin(1).NewRow
            filaBT8.Codigo = CodigoColor
            filaBT8.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT8.Tecla = 2
            filaBT8.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT8.RadioEsquinas = 20
            filaBT8.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT8.Color_Borde = 32768
            filaBT8.Color_Texto = 32768
            filaBT8.Color_Interior = 15794160
            filaBT8.Color_Interior_Degradado = False
            filaBT8.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT8)
        End If

        ' Scheme 99 takes 12895359 for the calculator display and subtotal backgrounds, where 98
        ' has 0. It uses 8947282 for the order info panel and 12565115 for the two content
        ' containers. Every other field and all button rows match scheme 98.
        If CodigoColor = 99 Then 'Colores Planos Negros-Verdes-3D
            'CONFIGURACIÓN GENERAL 
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 10526303 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 8947282 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 12565115 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 12565115 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 8947282 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_Calculadora_Fondo = 10526303 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ' Scheme 98 uses 0 here. The display text stays 16777215 in both schemes.
            ScreenTheme.Color_Calculadora_PantallaFondo = 12895359 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ScreenTheme.Color_Calculadora_PantallaTexto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ScreenTheme.Color_Subtotal_Fondo = 12895359 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ScreenTheme.Color_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 8947282 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 10526303 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 15130800 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 10526303 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 8947282 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 10526303 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Color_ComandaSubopcion_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=14745599] Fuente panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Tamanyo_Letra_Comanda = 8 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComanda_FondoRowSelected = 15658671 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComanda_TextoRowSelected = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 0 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 13422920 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 10526303 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 15128749 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 10526303 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 8947282 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 8947282 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ' Scheme 98 uses 12895359 here. The same swap applies to
            ' Color_Suplementos_ContenedorSuplem below.
            ScreenTheme.Color_Comentarios_ContenedorComent = 12565115 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 15658671 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 10526303 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 15128749 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN SUPLEMENTOS
            ScreenTheme.Color_Suplementos_Panel = 10526303 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 8947282 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 14474460 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 8947282 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 12565115 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 15658671 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 10526303 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 15128749 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_TipoLayout = 0 'Tipo de Layout de la comanda 0-Clásico-Com/Can    ; 1-ShortList  'columna=3  [ bytes=1  Valor por defecto=0          ]
            ScreenTheme.ComandaApariencia_MostrarCabecera = True 'Mostrar cabecera de columnas (Com.,Cant.,PLU.,Descripcion,etc...)
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8 'Tamanyo Fuente para la Descripcion. Ejem: Reparte,terraza,cocina,etc...           'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos      'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}
            ''COLORES BOTONES
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0 'columna=3  [ bytes=1  Valor por defecto=0          ] 
            ScreenTheme.Color_BordeTecla_Comentarios = 0
            ScreenTheme.Color_BordeTecla_Suplementos = 0
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 50 'columna=3  [ bytes=1  Valor por defecto=100        ] 
            ScreenTheme.PorcentajeRadio_Comentarios = 50 'columna=3  [ bytes=1  Valor por defecto=100        ]
            ScreenTheme.PorcentajeRadio_Suplementos = 50 'columna=3  [ bytes=1  Valor por defecto=100        ]

            Dim filaBT9 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT9.Codigo = CodigoColor
            filaBT9.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT9.Tecla = 0
            filaBT9.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT9.RadioEsquinas = 20
            filaBT9.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT9.Color_Borde = 32768
            filaBT9.Color_Texto = 32768
            filaBT9.Color_Interior = 15794160
            filaBT9.Color_Interior_Degradado = False
            filaBT9.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT9)

            filaBT9 = Lin(1).NewRow
            filaBT9.Codigo = CodigoColor
            filaBT9.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT9.Tecla = 1
            filaBT9.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT9.RadioEsquinas = 20
            filaBT9.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT9.Color_Borde = 32768
            filaBT9.Color_Texto = 32768
            filaBT9.Color_Interior = 15794160
            filaBT9.Color_Interior_Degradado = False
            filaBT9.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT9)

            filaBT9 = Lin(1).NewRow
            filaBT9.Codigo = CodigoColor
            filaBT9.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT9.Tecla = 2
            filaBT9.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT9.RadioEsquinas = 20
            filaBT9.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT9.Color_Borde = 32768
            filaBT9.Color_Texto = 32768
            filaBT9.Color_Interior = 15794160
            filaBT9.Color_Interior_Degradado = False
            filaBT9.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT9)
        End If

        ' Schemes 100, 101 and 102 set the comments and add-on fields in a different order from
        ' the earlier schemes, but they cover the same fields. All three use PorcentajeRadio 18,
        ' including 102 despite the "-3D" in its name. They set Tamanyo_Letra_Comanda to 8.25,
        ' where the others use 8.
        If CodigoColor = 100 Then 'Colores Initial
            'CONFIGURACIÓN GENERAL
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 16777215 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 16706795 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 16706795 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 16706795 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 16706795 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0
            ScreenTheme.Color_Calculadora_Fondo = 16706795 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ScreenTheme.Color_Calculadora_PantallaFondo = 16706795 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ScreenTheme.Color_Calculadora_PantallaTexto = 0 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ScreenTheme.Color_Subtotal_Fondo = 16706795 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ScreenTheme.Color_Subtotal_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 16706795 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 16706795 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 16706795 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 16706795 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 16706795 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 16706795 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Color_ComandaSubopcion_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=14745599] F
            ' Only schemes 100 to 102 set a fractional size (8.25). Schemes 91 to 99 set 8.
            ScreenTheme.Tamanyo_Letra_Comanda = 8.25 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComanda_FondoRowSelected = 11829830 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComanda_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 14772545 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 16706795 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 14772545 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 16706795 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 16775408 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 14599344 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 14599344 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 11829830 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 14599344 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 16775408 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 14599344 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_ContenedorComent = 14599344 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_Panel = 14599344 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 14599344 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 11829830 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 14599344 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 16775408 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 8421504 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 14599344 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 14599344 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_MostrarCabecera = True
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos      'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8
            ScreenTheme.ComandaApariencia_MostrarCabecera = True
            ScreenTheme.ComandaApariencia_TipoLayout = 0
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0
            ScreenTheme.Color_BordeTecla_Comentarios = 0
            ScreenTheme.Color_BordeTecla_Suplementos = 0
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 18
            ScreenTheme.PorcentajeRadio_Comentarios = 18
            ScreenTheme.PorcentajeRadio_Suplementos = 18
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}


            ' These rows match the rows of schemes 94 and 95 value for value. Keep them in step if
            ' the three schemes should share their key appearance.
            Dim filaBT10 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT10.Codigo = CodigoColor
            filaBT10.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT10.Tecla = 0
            filaBT10.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT10.RadioEsquinas = 20
            filaBT10.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT10.Color_Borde = 16348729
            filaBT10.Color_Texto = 16348729
            filaBT10.Color_Interior = 16774126
            filaBT10.Color_Interior_Degradado = False
            ' Every row in every scheme sets Angulo_Degradado to 40 and Color_Interior_Degradado
            ' to False.
            filaBT10.Angulo_Degradado = 40 'Agulo de colores en degradados del 0 al 360º
            Lin(1).Rows.Add(filaBT10)

            filaBT10 = Lin(1).NewRow
            filaBT10.Codigo = CodigoColor
            filaBT10.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT10.Tecla = 1
            filaBT10.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT10.RadioEsquinas = 20
            filaBT10.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT10.Color_Borde = 13882323
            filaBT10.Color_Texto = 16348729
            filaBT10.Color_Interior = 16777215
            filaBT10.Color_Interior_Degradado = False
            filaBT10.Angulo_Degradado = 40 'Agulo de colores en degradados del 0 al 360º
            Lin(1).Rows.Add(filaBT10)

            filaBT10 = Lin(1).NewRow
            filaBT10.Codigo = CodigoColor
            filaBT10.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT10.Tecla = 2
            filaBT10.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT10.RadioEsquinas = 20
            filaBT10.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT10.Color_Borde = 13882323
            filaBT10.Color_Texto = 16348729
            filaBT10.Color_Interior = 16777215
            filaBT10.Color_Interior_Degradado = False
            filaBT10.Angulo_Degradado = 40 'Agulo de colores en degradados del 0 al 360º
            Lin(1).Rows.Add(filaBT10)
        End If

        ' Scheme 101 uses 15660543 for almost every panel, container and grid-row background, and
        ' 12180223 for the comments and add-on panels. Its button rows are those of schemes 92 and
        ' 93.
        If CodigoColor = 101 Then 'Colores Initial Gris-Azul
            'CONFIGURACIÓN GENERAL
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 11788021 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 15660543 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 15660543 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 15660543 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 15660543 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0
            ScreenTheme.Color_Calculadora_Fondo = 15660543 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ScreenTheme.Color_Calculadora_PantallaFondo = 15660543 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ScreenTheme.Color_Calculadora_PantallaTexto = 0 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ScreenTheme.Color_Subtotal_Fondo = 15660543 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ScreenTheme.Color_Subtotal_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 15660543 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 15660543 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 16706795 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 15660543 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 15660543 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 15660543 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Color_ComandaSubopcion_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=14745599] F
            ScreenTheme.Tamanyo_Letra_Comanda = 8.25 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 15660543 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 15660543 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ' 6333684 is used here both as the selected-row background and as the text colour of
            ' account add-on lines (TextoNivel). Changing one does not change the other.
            ScreenTheme.Color_GridComanda_FondoRowSelected = 6333684 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComanda_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 6333684 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 15660543 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 15660543 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 15660543 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 12180223 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 12180223 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 15660543 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 15660543 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 6333684 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 12180223 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 12180223 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_ContenedorComent = 12180223 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_Panel = 12180223 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 12180223 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 15660543 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 15660543 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 6333684 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 12180223 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 12180223 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 12180223 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 12180223 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_MostrarCabecera = True
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos      'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8
            ScreenTheme.ComandaApariencia_MostrarCabecera = True
            ScreenTheme.ComandaApariencia_TipoLayout = 0
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0
            ScreenTheme.Color_BordeTecla_Comentarios = 0
            ScreenTheme.Color_BordeTecla_Suplementos = 0
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 18
            ScreenTheme.PorcentajeRadio_Comentarios = 18
            ScreenTheme.PorcentajeRadio_Suplementos = 18
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}


            ' These rows repeat the values of schemes 92 and 93: border and text 5275647 for Tecla
            ' 0, and border 13882323 with text 8421504 for Tecla 1 and 2.
            Dim filaBT11 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT11.Codigo = CodigoColor
            filaBT11.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT11.Tecla = 0
            filaBT11.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT11.RadioEsquinas = 20
            filaBT11.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT11.Color_Borde = 5275647
            filaBT11.Color_Texto = 5275647
            filaBT11.Color_Interior = 16774126
            filaBT11.Color_Interior_Degradado = False
            filaBT11.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT11)

            filaBT11 = Lin(1).NewRow
            filaBT11.Codigo = CodigoColor
            filaBT11.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT11.Tecla = 1
            filaBT11.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT11.RadioEsquinas = 20
            filaBT11.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT11.Color_Borde = 13882323
            filaBT11.Color_Texto = 8421504
            filaBT11.Color_Interior = 16777215
            filaBT11.Color_Interior_Degradado = False
            filaBT11.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT11)

            filaBT11 = Lin(1).NewRow
            filaBT11.Codigo = CodigoColor
            filaBT11.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT11.Tecla = 2
            filaBT11.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT11.RadioEsquinas = 20
            filaBT11.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT11.Color_Borde = 13882323
            filaBT11.Color_Texto = 8421504
            filaBT11.Color_Interior = 16777215
            filaBT11.Color_Interior_Degradado = False
            filaBT11.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT11)
        End If

        ' Scheme 102 uses 16119285 for almost every background and 12632256 for the comments and
        ' add-on panels. Its PorcentajeRadio values are 18, the same as the plain schemes, and its
        ' button rows are those of schemes 96 and 97.
        If CodigoColor = 102 Then 'Colores Initial Gris-Azul-3D
            'CONFIGURACIÓN GENERAL
            ScreenTheme.Bordes3D = True 'columna=1  [ bytes=7  Valor por defecto=False
            ScreenTheme.Color_Fondo_Formulario = 12632256 'columna=3  [ bytes=1  Valor por defecto=11788021 ] Formularios principales
            ScreenTheme.Color_Fondo_ContenedorDepart = 16119285 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Contenedor de departamentos y PLUs
            ScreenTheme.Color_Fondo_ContenedorPLUs = 16119285 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS
            ScreenTheme.Color_Fondo_Maxipantalla = 16119285 'columna=3  [ bytes=1  Valor por defecto=14478588 ] Contenedor PLUS en modo maxipantalla
            ScreenTheme.Color_Fondo_Botonera = 16119285 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Fondo de botonera superior
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0
            ScreenTheme.Color_Calculadora_Fondo = 16119285 'columna=3  [ bytes=1  Valor por defecto=12640511 ] Calculadora TPV. Fondo principal
            ScreenTheme.Color_Calculadora_PantallaFondo = 16119285 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo zona entrada cantidad, precios en la calculadora
            ScreenTheme.Color_Calculadora_PantallaTexto = 0 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fondo zona entrada cantidad en calculadora
            ScreenTheme.Color_Subtotal_Fondo = 16119285 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Fondo de subtotales de comanda y calculadora
            ScreenTheme.Color_Subtotal_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de subtotales de la comanda y calculadora
            ScreenTheme.Color_Opciones_Fondo = 16119285 'columna=3  [ bytes=1  Valor por defecto=8831990 ] Fondo de opciones del TPV
            ScreenTheme.Color_Opciones_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de opciones del TPV
            ScreenTheme.Color_LabelsInfo_Panel = 16119285 'columna=3  [ bytes=1  Valor por defecto=8438015 ] Panel control de seleción
            ScreenTheme.Color_LabelsInfo_Fondo = 16119285 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            ScreenTheme.Color_LabelsInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto del panel de LAbel Info de comanda/calculadora (para info PLU seleccionado o introduccion de unidades, codigo o precio)
            'CONFIGURACIÓN COMANDA
            ScreenTheme.Color_Comanda_Panel = 16119285 'columna=3  [ bytes=1  Valor por defecto=12640511] Fondo panel comandero
            ScreenTheme.Color_ComandaInfo_Fondo = 16119285 'columna=3  [ bytes=1  Valor por defecto=8421504 ] Mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaInfo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=-16777215] Fuente mini panel con información del PLU seleccionado (Codigo,Descripcion,Precio,etc)
            ScreenTheme.Color_ComandaSubopcion_Fondo = 16119285 'columna=3  [ bytes=1  Valor por defecto=6333684 ] Panel que con los subtotales del PLU seleccionado (Comentarios X2, Campañas Honor, etc)
            ScreenTheme.Color_ComandaSubopcion_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=14745599] F
            ScreenTheme.Tamanyo_Letra_Comanda = 8.25 'columna=3  [ bytes=1  Valor por defecto=9          ] Tamaño de fuente en el comandero
            ScreenTheme.Color_GridComanda_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComanda_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComanda_FondoRowSelected = 12632256 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComanda_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComanda_TextoNivel = 0 'columna=3  [ bytes=1  Valor por defecto=14772545] Texto de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_FondoNivel = 12632256 'columna=3  [ bytes=1  Valor por defecto=16706795] Fondo de líneas de añadido a cuenta
            ScreenTheme.Color_GridComanda_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de la Comanda
            ScreenTheme.Color_GridComanda_FondoHeader1 = 16119285 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComanda_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            'CONFIGURACIÓN DE COMENTARIOS
            ScreenTheme.Color_Comentarios_Panel = 12632256 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_Titulo_Fondo = 12632256 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de títulos de sección alla a la derecha
            ScreenTheme.Color_Comentarios_Titulo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Color de texto de títulos de sección
            ScreenTheme.Color_GridComent_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridComent_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridComent_FondoRowSelected = 12632256 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridComent_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridComent_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=12632256] Texto del header del Grid de Comentarios
            ScreenTheme.Color_GridComent_FondoHeader1 = 12632256 'columna=3  [ bytes=1  Valor por defecto=16706795] Inicio degradado header grid comanda
            ScreenTheme.Color_GridComent_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16775408] Final degradado header grid comanda
            ScreenTheme.Color_Comentarios_ContenedorGrupos = 12632256 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Comentarios_ContenedorComent = 12632256 'columna=3  [ bytes=1  Valor por defecto=14599344] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_Panel = 12632256 'columna=3  [ bytes=1  Valor por defecto=16490853] Panel de selección de suplementos
            ScreenTheme.Color_Suplementos_Titulo_Fondo = 12632256 'columna=3  [ bytes=1  Valor por defecto=0        ] Panel de títulos de sección allá a la derecha
            ScreenTheme.Color_Suplementos_Titulo_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_GridSuple_TextoRow = 0 'columna=3  [ bytes=1  Valor por defecto=0        ] Texto de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRow = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de las líneas pares de comanda
            ScreenTheme.Color_GridSuple_FondoRowAlternate = 16119285 'columna=3  [ bytes=1  Valor por defecto=16119285] Fondo de líneas impares de comanda
            ScreenTheme.Color_GridSuple_FondoRowSelected = 12632256 'columna=3  [ bytes=1  Valor por defecto=12632256] Color de fondo de línea seleccionada
            ScreenTheme.Color_GridSuple_TextoRowSelected = 16777215 'columna=3  [ bytes=1  Valor por defecto=16777215] Texto de línea seleccionado
            ScreenTheme.Color_GridSuple_TextoHeader = 0 'columna=3  [ bytes=1  Valor por defecto=16756521] Texto del header del Grid de Suplementos
            ScreenTheme.Color_GridSuple_FondoHeader1 = 12632256 'columna=3  [ bytes=1  Valor por defecto=16703164] Inicio degradado header grid suplementos
            ScreenTheme.Color_GridSuple_FondoHeader2 = 16777215 'columna=3  [ bytes=1  Valor por defecto=16759843] Final degradado header grid suplementos
            ScreenTheme.Color_Suplementos_Subtotal_Fondo = 12632256 'columna=3  [ bytes=1  Valor por defecto=8421504] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_Subtotal_Texto = 0 'columna=3  [ bytes=1  Valor por defecto=16777215] Color de texto de títulos de sección
            ScreenTheme.Color_Suplementos_ContenedorGrupos = 12632256 'columna=3  [ bytes=1  Valor por defecto=16434594] Panel de selección de comentarios
            ScreenTheme.Color_Suplementos_ContenedorSuplem = 12632256 'columna=3  [ bytes=1  Valor por defecto=16706795] Panel de selección de comentarios
            'FORMATO DE TICKETS Y COMANDAS
            ScreenTheme.ComandaApariencia_MostrarCabecera = True
            ScreenTheme.ComandaApariencia_TamanyoFuente = 8 'Tamanyo Fuente general renglones. En Tipolayaout 2 se aplica solo a los PLUs vendidos      'columna=3  [ bytes=1  Valor por defecto=10          ]
            ScreenTheme.ComandaApariencia_TamanyoFuenteDescripcion = 8
            ScreenTheme.ComandaApariencia_MostrarCabecera = True
            ScreenTheme.ComandaApariencia_TipoLayout = 0
            ScreenTheme.Color_BordeTecla_ArticulosDepartamentos = 0
            ScreenTheme.Color_BordeTecla_Comentarios = 0
            ScreenTheme.Color_BordeTecla_Suplementos = 0
            ScreenTheme.PorcentajeRadio_ArticulosDepartamentos = 18
            ScreenTheme.PorcentajeRadio_Comentarios = 18
            ScreenTheme.PorcentajeRadio_Suplementos = 18
            ScreenTheme.ComandaLayoutSerializado = New Byte() {}


            ' These rows repeat scheme 96 and 97's keys: text 0 on the interior 15921906, with
            ' Color_Borde going 0, 14474460 and 13882323 for Tecla 0, 1 and 2.
            Dim filaBT12 As ColoresTpv_LineasRow = Lin(1).NewRow
            filaBT12.Codigo = CodigoColor
            filaBT12.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT12.Tecla = 0
            filaBT12.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT12.RadioEsquinas = 20
            filaBT12.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT12.Color_Borde = 0
            filaBT12.Color_Texto = 0
            filaBT12.Color_Interior = 15921906
            filaBT12.Color_Interior_Degradado = False
            filaBT12.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT12)

            filaBT12 = Lin(1).NewRow
            filaBT12.Codigo = CodigoColor
            filaBT12.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT12.Tecla = 1
            filaBT12.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT12.RadioEsquinas = 20
            filaBT12.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT12.Color_Borde = 14474460
            filaBT12.Color_Texto = 0
            filaBT12.Color_Interior = 15921906
            filaBT12.Color_Interior_Degradado = False
            filaBT12.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT12)

            filaBT12 = Lin(1).NewRow
            filaBT12.Codigo = CodigoColor
            filaBT12.Linea = Lineas_MaximoValorEntero(1, "") + 1
            filaBT12.Tecla = 2
            filaBT12.Apariencia = 1 '0-Sólido / 1-Sólido Degradado / 2-Degradado 3D Normal / 3-Negativo 3D Normal
            filaBT12.RadioEsquinas = 20
            filaBT12.Tamanyo_Borde = 1 'Normal='Line-3D='sPen.Width=1
            filaBT12.Color_Borde = 13882323
            filaBT12.Color_Texto = 0
            filaBT12.Color_Interior = 15921906
            filaBT12.Color_Interior_Degradado = False
            filaBT12.Angulo_Degradado = 40
            Lin(1).Rows.Add(filaBT12)
        End If

    End Sub
End Class
