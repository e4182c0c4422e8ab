-- Schema of the program's database (Hosteleria.mdb), with the rows of the example's machine.
-- Make it with: sqlite3 Hosteleria.mdb < Hosteleria.sql
-- Colours are ARGB integers, as Color.ToArgb gives them.
CREATE TABLE TablaPrincipal (discoUSB TEXT, ProcesadorCPU TEXT);
CREATE TABLE configuracion (idIdioma TEXT);
-- An empty formulario gives the machine's colours for every form without a row of its own.
CREATE TABLE Colores (discoUSB TEXT, ProcesadorCPU TEXT, formulario TEXT NOT NULL DEFAULT '',
    colorFondo INTEGER, colorLetra INTEGER, colorBoton INTEGER, colorMarcoBoton INTEGER,
    colorTextBox INTEGER, colorFoco INTEGER);
CREATE TABLE Dimensiones (discoUSB TEXT, ProcesadorCPU TEXT, ancho INTEGER, alto INTEGER);
-- formulario and control are the Name of the form and of the control.
CREATE TABLE Traducciones (idIdioma TEXT, formulario TEXT, control TEXT, texto TEXT);

INSERT INTO TablaPrincipal VALUES ('DISCO-EJEMPLO', 'CPU-EJEMPLO');
INSERT INTO configuracion VALUES ('ES');
INSERT INTO Colores VALUES ('DISCO-EJEMPLO', 'CPU-EJEMPLO', '', -2300176, -14734019, -1, -13734492, -1, -1850);
INSERT INTO Dimensiones VALUES ('DISCO-EJEMPLO', 'CPU-EJEMPLO', 1024, 768);
