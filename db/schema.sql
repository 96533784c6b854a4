-- The databases the program reads and writes, in their plainest form.
CREATE DATABASE IF NOT EXISTS ca;
USE ca;
CREATE TABLE IF NOT EXISTS alumnos (matricula VARCHAR(20) PRIMARY KEY, nombres VARCHAR(100));
CREATE TABLE IF NOT EXISTS registros_ec (matricula VARCHAR(20), hora_entrada DATETIME, hora_salida DATETIME, id_pc_ec INT);
CREATE TABLE IF NOT EXISTS registros_lc (matricula VARCHAR(20), hora_entrada DATETIME, hora_salida DATETIME, id_pc_lc INT);
CREATE TABLE IF NOT EXISTS registros (matricula VARCHAR(20), hora_entrada DATETIME, id_pc_lc INT);
CREATE TABLE IF NOT EXISTS pcs_ec (id_pc_ec INT PRIMARY KEY, id_estado_pc INT);
CREATE TABLE IF NOT EXISTS pcs_lc (id_pc_lc INT PRIMARY KEY, id_estado_pc INT);
INSERT IGNORE INTO pcs_ec SELECT seq, 1 FROM seq_1_to_24;
INSERT IGNORE INTO pcs_lc SELECT seq, 1 FROM seq_1_to_40;

CREATE DATABASE IF NOT EXISTS control_de_accesos;
USE control_de_accesos;
CREATE TABLE IF NOT EXISTS registros (matricula VARCHAR(20), matricula_externos VARCHAR(20), hora_entrada DATETIME);
