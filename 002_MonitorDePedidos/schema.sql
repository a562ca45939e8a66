-- The databases and tables that the program names, with no rows: no licence, no add-on bought.
CREATE DATABASE IF NOT EXISTS datos1;
CREATE DATABASE IF NOT EXISTS generalseldazo;
CREATE TABLE IF NOT EXISTS generalseldazo.paneldecontrol (Dato VARCHAR(50) NOT NULL PRIMARY KEY, Agregado BLOB);
CREATE TABLE IF NOT EXISTS generalseldazo.configuracion (Dato VARCHAR(50) NOT NULL PRIMARY KEY, Agregado BLOB);
