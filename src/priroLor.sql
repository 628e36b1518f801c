-- Schema of the exchange operations database (priroLor) that the table adapters read,
-- for the SQLite file that the connection string setting names.
CREATE TABLE tProces (Folio INTEGER, Fecha DATE, Hora TEXT, Tipo TEXT, NumeroDivisa INTEGER, Cantidad DOUBLE, Cotizacion DOUBLE, ImporteCaptura DOUBLE, ClaveCliente TEXT, Cancelado INTEGER);
CREATE TABLE tMovtos (Folio INTEGER, Fecha DATE, Hora TEXT, Tipo TEXT, NumeroDivisa INTEGER, Cantidad DOUBLE, Cotizacion DOUBLE, ImporteCaptura DOUBLE, ClaveCliente TEXT, Cancelado INTEGER);
CREATE TABLE tDivisas (NumeroDivisa INTEGER, Divisa TEXT, ClaveGrupo TEXT, Pagare INTEGER);
CREATE TABLE tGrupos (ClaveGrupo TEXT, InstMonet TEXT);
CREATE TABLE tCliente (ClaveCliente TEXT, Nombre TEXT, PersonaMoral INTEGER, Extranjero INTEGER, Fideicomiso INTEGER, ClaveSector TEXT);
CREATE TABLE tSector (ClaveSector TEXT, Sector TEXT, ClaveActividad TEXT);
CREATE TABLE tEmpresa (RazonSocial TEXT, RFC TEXT);
