-- PostgreSQL database dorronor: the tables and views that the cash operations and the document review use.

-- Vault and other accounts; cuenta '111' is the vault.
CREATE TABLE IF NOT EXISTS cuentas (
    cuenta text,
    fecha date,
    hora time,
    tipo text,
    doc integer,
    importe numeric,
    referencia text
);

-- The day's documents to review, written by the pawnshop's main system.
CREATE TABLE IF NOT EXISTS contratos (referencia text, usuario text, fecha date DEFAULT current_date);
CREATE TABLE IF NOT EXISTS refrendos (referencia text, mov_user text, fecha date DEFAULT current_date);

-- Scans of the review.
CREATE TABLE IF NOT EXISTS confirma_nuevos (referencia text, fecha date);
CREATE TABLE IF NOT EXISTS confirma_refrendos (referencia text, fecha date);
CREATE TABLE IF NOT EXISTS confirma_refrendos_e (referencia text, fecha date);
CREATE TABLE IF NOT EXISTS documentos (empresa text, cliente text);

-- refok is '0' until a scan confirms the document's referencia, '1' after.
CREATE OR REPLACE VIEW nuevos_ok AS
    SELECT c.referencia, c.usuario,
           CASE WHEN EXISTS (SELECT 1 FROM confirma_nuevos k WHERE k.referencia = c.referencia) THEN '1' ELSE '0' END AS refok
    FROM contratos c WHERE c.fecha = current_date;

CREATE OR REPLACE VIEW refrendo_ok AS
    SELECT r.referencia, r.mov_user,
           CASE WHEN EXISTS (SELECT 1 FROM confirma_refrendos k WHERE k.referencia = r.referencia) THEN '1' ELSE '0' END AS refok
    FROM refrendos r WHERE r.fecha = current_date;

CREATE OR REPLACE VIEW refrendo_e_ok AS
    SELECT r.referencia, r.mov_user,
           CASE WHEN EXISTS (SELECT 1 FROM confirma_refrendos_e k WHERE k.referencia = r.referencia) THEN '1' ELSE '0' END AS refok
    FROM refrendos r WHERE r.fecha = current_date;
