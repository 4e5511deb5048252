#!/bin/bash
# Starts the local MariaDB server when it is not running, then creates the database intrasell_daten_2
# anew from the shipped schema, with the local user that the shipped App.config names.
# The code names tables in mixed case (grArtikel, grartikel): the server is set to case-insensitive table names.
set -e
cd "$(dirname "$0")/.."
conf=/etc/mysql/mariadb.conf.d/99-syvemex.cnf
if [ ! -f $conf ]; then
    mkdir -p "$(dirname $conf)"
    printf '[mysqld]\nlower_case_table_names=1\n' > $conf
    mysqladmin shutdown 2>/dev/null || true
    sleep 2
fi
if ! mysqladmin ping --silent 2>/dev/null; then
    (service mariadb start || service mysql start || (mysqld_safe >/dev/null 2>&1 &)) >/dev/null 2>&1 || true
    for i in $(seq 1 30); do mysqladmin ping --silent 2>/dev/null && break; sleep 1; done
fi
mysql -e "DROP DATABASE IF EXISTS intrasell_daten_2;"
mysql < 002_SyveMex/src/intrasell_daten_2.sql
mysql -e "CREATE USER IF NOT EXISTS 'syvemex'@'localhost' IDENTIFIED BY 'syvemex'; GRANT ALL PRIVILEGES ON intrasell_daten_2.* TO 'syvemex'@'localhost'; FLUSH PRIVILEGES;"
