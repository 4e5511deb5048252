-- Schema of the database intrasell_daten_2 (MariaDB): the tables the program's code and TableAdapters use.
CREATE DATABASE IF NOT EXISTS intrasell_daten_2 CHARACTER SET utf8mb4;
USE intrasell_daten_2;
