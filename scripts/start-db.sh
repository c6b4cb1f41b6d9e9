#!/usr/bin/env bash
# Starts MariaDB on this machine with the settings RalmeLix needs (config/mariadb-ralmelix.cnf)
# and gives root the password the program uses by default (Module1: _user / _pass), unless
# RALMELIX_DB_PASS names another one.
set -euo pipefail
here="$(cd "$(dirname "$0")/.." && pwd)"
cp "$here/config/mariadb-ralmelix.cnf" /etc/mysql/mariadb.conf.d/60-ralmelix.cnf
if ! mysqladmin ping >/dev/null 2>&1; then
  (service mariadb start || service mysql start) >/dev/null
fi
for i in $(seq 1 30); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
pass="${RALMELIX_DB_PASS:-YOUR_DB_PASSWORD}"
mysql -uroot -e "ALTER USER 'root'@'localhost' IDENTIFIED VIA unix_socket OR mysql_native_password USING PASSWORD('$pass'); FLUSH PRIVILEGES;"
mysql -uroot -e "SHOW VARIABLES LIKE 'lower_case_table_names'"
