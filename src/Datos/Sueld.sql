-- Sueld.mdb: the same tables and rows as sueldos.mdb.
.read Datos/sueldos.sql
