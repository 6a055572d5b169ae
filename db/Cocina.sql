-- The kitchen display's own database (Cocina, CapaDatosCocina), for the SQL Server stand-in.
-- Tables, columns and keys as CapaDatosCocina's typed DataSets (DsConfigCocina, DsImpresoras, DsImpresorasPorSalones,
-- DsMonitorCocina, DsHistorico) and its TableAdapters/queries name them.

CREATE TABLE ConfiguracionMonitor (
    Codigo int NOT NULL,
    ComportamientoCambios tinyint NOT NULL,
    BorrarMesasFacturadas bit NOT NULL,
    OrdenacionComandas tinyint NOT NULL,
    RutaSonidoNuevaComanda nvarchar(max) NOT NULL,
    RutaSonidoModificacionComanda nvarchar(max) NOT NULL,
    MostrarResumen bit NOT NULL,
    ExpandirResumen bit NOT NULL,
    RutaSonidoAviso nvarchar(max) NOT NULL,
    ColorPorNivel bit NOT NULL,
    ColorPorNivelEnSublineas bit NOT NULL,
    MostrarCabeceraDeNivel bit NOT NULL,
    MostrarEmpleadoApertura bit NOT NULL,
    TipoNumeracionesVisibles int NOT NULL,
    AvisosTPVTipo int NOT NULL,
    EstadoLineaCantada bit NOT NULL,
    MostrarNoCantadasEnResumen bit NOT NULL,
    NumFilasEnPantalla int NOT NULL,
    NumColumnasEnPantalla int NOT NULL,
    AvisosTPVEmpleado int NOT NULL,
    AlReestablecerLinea int NOT NULL,
    NombreParaTPV nvarchar(max) NOT NULL,
    AutoscrollComandaRemota bit NOT NULL,
    ComandaRedondeada bit NOT NULL,
    LineasVaciasEnResumen bit NOT NULL,
    AutoscrollTipo int NOT NULL,
    TipoLineaComandaVisual int NOT NULL,
    NivelesMostrados int NOT NULL,
    ColorFondoComanda int NOT NULL,
    ColorFondoResumen int NOT NULL,
    ComandasBarra_MonitorEntregas bit NOT NULL,
    ComandasMesas_MonitorEntregas bit NOT NULL,
    ComandasSDO_MonitorEntregas bit NOT NULL,
    ComportamientoAlServirUltimaLinea int NOT NULL,
    IdPantalla int NOT NULL,
    EmpleadoDeLaComanda int NOT NULL,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE NivelPlatos (
    Codigo tinyint NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    ColorFondo int NOT NULL,
    ColorLetra int NOT NULL,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE Conexiones (
    Codigo int NOT NULL,
    TipoConexion int NOT NULL,
    Direccion nvarchar(max) NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    Puerto decimal(18, 4) NOT NULL,
    Activa bit NOT NULL,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE Impresoras (
    Codigo decimal(18, 4) NOT NULL,
    Nombre nvarchar(max) NOT NULL,
    Asignacion nvarchar(max) NOT NULL,
    Ancho_Expandido decimal(18, 4) NOT NULL,
    Ancho_Caracteres decimal(18, 4) NOT NULL,
    Usar_Caracteres_Control bit NOT NULL,
    Caracteres_Display decimal(18, 4) NOT NULL,
    Secuencia_Inicio1 nvarchar(max) NOT NULL,
    Secuencia_Inicio2 nvarchar(max) NOT NULL,
    Activar_Letra_Alta nvarchar(max) NOT NULL,
    Cancelar_Letra_Alta nvarchar(max) NOT NULL,
    Activar_Expandida nvarchar(max) NOT NULL,
    Cancelar_Expandida nvarchar(max) NOT NULL,
    Activar_Color_Rojo nvarchar(max) NOT NULL,
    Cancelar_Color_Rojo nvarchar(max) NOT NULL,
    Activar_SlipPrinter nvarchar(max) NOT NULL,
    Cancelar_SlipPrinter nvarchar(max) NOT NULL,
    Liberacion_Papel nvarchar(max) NOT NULL,
    Impresion_Logo nvarchar(max) NOT NULL,
    Esp_Cinta_Control nvarchar(max) NOT NULL,
    Apertura_Cajon nvarchar(max) NOT NULL,
    Inicializar_Impresora nvarchar(max) NOT NULL,
    Activar_Display nvarchar(max) NOT NULL,
    Cancelar_Display nvarchar(max) NOT NULL,
    Borrar_Display nvarchar(max) NOT NULL,
    Corte_Papel nvarchar(max) NOT NULL,
    Tipo_Letra_Inicial nvarchar(max) NOT NULL,
    Activar_Papel nvarchar(max) NOT NULL,
    Salto_Lineas nvarchar(max) NOT NULL,
    Expulsion_Papel_Slip nvarchar(max) NOT NULL,
    Lineas_Salto_Final nvarchar(max) NOT NULL,
    Activar_Negrita nvarchar(max) NOT NULL,
    Cancelar_Negrita nvarchar(max) NOT NULL,
    PFN_Tipo int NOT NULL,
    PFN_Identificador nvarchar(max) NOT NULL,
    Codigo_pagina_caracteres decimal(18, 4) NOT NULL,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE ImpresorasPorSalones (
    Codigo decimal(18, 4) NOT NULL,
    Nombre nvarchar(max) NOT NULL,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE ImpresorasPorSalones_Lineas (
    Codigo decimal(18, 4) NOT NULL,
    Linea decimal(18, 4) NOT NULL,
    Salon decimal(18, 4) NOT NULL,
    Impresora decimal(18, 4) NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    Disenyo nvarchar(max) NOT NULL,
    PRIMARY KEY (Codigo, Linea)
)
GO

CREATE TABLE ComandasLineas (
    IdLinea int IDENTITY(1,1) NOT NULL,
    Terminal decimal(18, 4) NOT NULL,
    Num_Comanda decimal(18, 4) NOT NULL,
    Linea decimal(18, 4) NOT NULL,
    LineaMenu decimal(18, 4) NOT NULL,
    NumCambio int NOT NULL,
    Nivel tinyint NOT NULL,
    Unidades decimal(18, 4) NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    Pasado bit NOT NULL,
    Anulado bit NOT NULL,
    HoraAlta datetime NOT NULL,
    MinutosDesdeAltaHastaPasado smallint NOT NULL,
    IdLineaSubstituta int NOT NULL,
    NumImpresion smallint NOT NULL,
    EstadoLinea smallint NOT NULL,
    Nivel_LineaSustituta tinyint NOT NULL,
    PRIMARY KEY (IdLinea)
)
GO

CREATE TABLE CabeceraComanda (
    Terminal decimal(18, 4) NOT NULL,
    Num_Comanda decimal(18, 4) NOT NULL,
    Salon_Barra decimal(18, 4) NOT NULL,
    NumeroReferencia decimal(18, 4) NOT NULL,
    NombreSalon nvarchar(50) NOT NULL,
    NombreEmpleadoApertura nvarchar(50) NOT NULL,
    Comensales smallint NOT NULL,
    Tipo_Comanda tinyint NOT NULL,
    HoraAlta datetime NOT NULL,
    SuTurno smallint NOT NULL,
    HoraModificacion datetime NOT NULL,
    CodEmpleadoApertura decimal(18, 4) NOT NULL,
    CodEmpleadoUltimoEnvio decimal(18, 4) NOT NULL,
    NombreEmpleadoUltimoEnvio nvarchar(50) NOT NULL,
    IdVending decimal(18, 4) NOT NULL,
    PRIMARY KEY (Terminal, Num_Comanda)
)
GO

CREATE TABLE ComandaNiveles (
    Terminal decimal(18, 4) NOT NULL,
    NumComanda decimal(18, 4) NOT NULL,
    Nivel tinyint NOT NULL,
    PRIMARY KEY (Terminal, NumComanda, Nivel)
)
GO

CREATE TABLE LineasComentarios (
    IdLineaComanda int NOT NULL,
    Linea decimal(18, 4) NOT NULL,
    Unidades decimal(18, 4) NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    PRIMARY KEY (IdLineaComanda, Linea)
)
GO

CREATE TABLE LineasFastFood (
    IdLineaComanda int NOT NULL,
    Linea decimal(18, 4) NOT NULL,
    Unidades decimal(18, 4) NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    Destacar bit NOT NULL,
    PRIMARY KEY (IdLineaComanda, Linea)
)
GO

CREATE TABLE LineasPack (
    IdLineaComanda int NOT NULL,
    Linea decimal(18, 4) NOT NULL,
    Unidades decimal(18, 4) NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    PRIMARY KEY (IdLineaComanda, Linea)
)
GO

CREATE TABLE LineasSuplementos (
    IdLineaComanda int NOT NULL,
    Linea decimal(18, 4) NOT NULL,
    Unidades decimal(18, 4) NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    PRIMARY KEY (IdLineaComanda, Linea)
)
GO

CREATE TABLE SuplementosComentarios (
    IdLineaComanda int NOT NULL,
    Linea_Suplemento decimal(18, 4) NOT NULL,
    Linea decimal(18, 4) NOT NULL,
    Unidades decimal(18, 4) NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    PRIMARY KEY (IdLineaComanda, Linea_Suplemento, Linea)
)
GO

CREATE TABLE SuplementosPack (
    IdLineaComanda int NOT NULL,
    Linea_Pack decimal(18, 4) NOT NULL,
    Linea decimal(18, 4) NOT NULL,
    Unidades decimal(18, 4) NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    PRIMARY KEY (IdLineaComanda, Linea_Pack, Linea)
)
GO

CREATE TABLE LineasTraspasos (
    IdLineaComanda int NOT NULL,
    Linea int NOT NULL,
    NumReferenciaMesa int NOT NULL,
    NumSalon int NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    NumeroComandaCocina int NOT NULL,
    TipoMovimiento smallint NOT NULL,
    PRIMARY KEY (IdLineaComanda, Linea)
)
GO

CREATE TABLE HistoricoComandas (
    NumComandaHistorico int NOT NULL,
    Terminal decimal(18, 4) NOT NULL,
    Num_Comanda decimal(18, 4) NOT NULL,
    Salon_Barra decimal(18, 4) NOT NULL,
    NumeroReferencia decimal(18, 4) NOT NULL,
    NombreSalon nvarchar(max) NOT NULL,
    NombreEmpleadoApertura nvarchar(max) NOT NULL,
    Comensales smallint NOT NULL,
    FechaYHoraPrimeraLinea datetime NOT NULL,
    FechaYHoraSalida datetime NOT NULL,
    Tipo_Comanda tinyint NOT NULL,
    PRIMARY KEY (NumComandaHistorico)
)
GO

CREATE TABLE HistoricoLineas (
    NumComandaHistorico int NOT NULL,
    Linea decimal(18, 4) NOT NULL,
    Nivel tinyint NOT NULL,
    Unidades decimal(18, 4) NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    Pasado bit NOT NULL,
    Anulado bit NOT NULL,
    MinutosDesdeAltaHastaPasado smallint NOT NULL,
    PRIMARY KEY (NumComandaHistorico, Linea)
)
GO

CREATE TABLE HistoricoSubLineas (
    NumComandaHistorico int NOT NULL,
    Linea decimal(18, 4) NOT NULL,
    Sublinea decimal(18, 4) NOT NULL,
    Unidades decimal(18, 4) NOT NULL,
    Descripcion nvarchar(max) NOT NULL,
    TipoSubLinea tinyint NOT NULL,
    PRIMARY KEY (NumComandaHistorico, Linea, Sublinea)
)
GO

-- The monitor's summary of dishes (Cocina's FormMonitorCocina, CtrlResumenPlatos): the units of each dish
-- still to go out (lines neither passed nor cancelled) by level, and the orders they are in; the
-- SoloCantadas pair keeps the lines called out (EstadoLinea 1).
CREATE VIEW VistaResumen AS
SELECT SUM(L.Unidades) AS Unidades, L.Descripcion, N.Descripcion AS NivelCadena, L.Nivel AS CodNivel
FROM ComandasLineas L LEFT JOIN NivelPlatos N ON N.Codigo = L.Nivel
WHERE L.Pasado = 0 AND L.Anulado = 0
GROUP BY L.Descripcion, L.Nivel, N.Descripcion
GO

CREATE VIEW VistaResumenPlatosDetalle AS
SELECT C.Terminal, C.Num_Comanda, C.Tipo_Comanda, C.Salon_Barra, C.NumeroReferencia, C.SuTurno, C.NombreSalon,
    SUM(L.Unidades) AS SumUnidades, L.Descripcion, L.Nivel
FROM ComandasLineas L JOIN CabeceraComanda C ON C.Terminal = L.Terminal AND C.Num_Comanda = L.Num_Comanda
WHERE L.Pasado = 0 AND L.Anulado = 0
GROUP BY C.Terminal, C.Num_Comanda, C.Tipo_Comanda, C.Salon_Barra, C.NumeroReferencia, C.SuTurno, C.NombreSalon, L.Descripcion, L.Nivel
GO

CREATE VIEW VistaResumenSoloCantadas AS
SELECT SUM(L.Unidades) AS Unidades, L.Descripcion, N.Descripcion AS NivelCadena, L.Nivel AS CodNivel
FROM ComandasLineas L LEFT JOIN NivelPlatos N ON N.Codigo = L.Nivel
WHERE L.Pasado = 0 AND L.Anulado = 0 AND L.EstadoLinea = 1
GROUP BY L.Descripcion, L.Nivel, N.Descripcion
GO

CREATE VIEW VistaResumenPlatosDetalleSoloCantadas AS
SELECT C.Terminal, C.Num_Comanda, C.Tipo_Comanda, C.Salon_Barra, C.NumeroReferencia, C.SuTurno, C.NombreSalon,
    SUM(L.Unidades) AS SumUnidades, L.Descripcion, L.Nivel
FROM ComandasLineas L JOIN CabeceraComanda C ON C.Terminal = L.Terminal AND C.Num_Comanda = L.Num_Comanda
WHERE L.Pasado = 0 AND L.Anulado = 0 AND L.EstadoLinea = 1
GROUP BY C.Terminal, C.Num_Comanda, C.Tipo_Comanda, C.Salon_Barra, C.NumeroReferencia, C.SuTurno, C.NombreSalon, L.Descripcion, L.Nivel
GO
