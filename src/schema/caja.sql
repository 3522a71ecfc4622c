-- SQLite cash box caja.s3db: the movements of the cash box of one user.
CREATE TABLE IF NOT EXISTS tmp_dinero (
    operacion TEXT,
    concepto TEXT,
    capital REAL,
    interes REAL,
    almacenaje REAL,
    int_mor REAL,
    alm_mor REAL,
    penalizacion REAL,
    comision REAL,
    iva REAL,
    usuario TEXT,
    fecha TEXT,
    hora TEXT,
    contrato TEXT,
    prenda TEXT,
    referencia TEXT,
    tipo TEXT,
    red REAL
);
