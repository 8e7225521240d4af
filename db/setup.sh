#!/usr/bin/env bash
# Sets up MariaDB for the back end: server settings, schema, accounts, and the connection
# files that ModPub reads from \DBType.xml and \DataConnection.xml (/ under MONO_IOMAP=all).
set -e
here=$(cd "$(dirname "$0")" && pwd)
if ! cmp -s "$here/his.cnf" /etc/mysql/mariadb.conf.d/60-his.cnf; then
  cp "$here/his.cnf" /etc/mysql/mariadb.conf.d/60-his.cnf
  service mariadb stop >/dev/null 2>&1 || true
fi
service mariadb status >/dev/null 2>&1 || service mariadb start
for f in "$here"/schema-*.sql; do mariadb < "$f"; done
mariadb <<'SQL'
CREATE USER IF NOT EXISTS 'his'@'localhost' IDENTIFIED BY 'his';
CREATE USER IF NOT EXISTS 'his'@'127.0.0.1' IDENTIFIED BY 'his';
CREATE USER IF NOT EXISTS 'entryadmin'@'localhost' IDENTIFIED BY '<PASSWORD>';
CREATE USER IF NOT EXISTS 'entryadmin'@'127.0.0.1' IDENTIFIED BY '<PASSWORD>';
GRANT ALL ON his.* TO 'his'@'localhost', 'his'@'127.0.0.1';
GRANT SELECT, INSERT, UPDATE ON his.dbentry TO 'entryadmin'@'localhost', 'entryadmin'@'127.0.0.1';
INSERT IGNORE INTO his.dbentry (UserID, Password) VALUES ('his', TO_BASE64('his'));
SQL
cp "$here/DBType.xml" "$here/DataConnection.xml" /

# ---------------------------------------------------------------------------------------------
# PostgreSQL (part 001): the server behind stubs/Oracle.DataAccess, which Starts.Mitetor.DB uses.
# Account and database mitetor/mitetor on this machine (appSettings OracleConnectString).
# ---------------------------------------------------------------------------------------------
service postgresql status >/dev/null 2>&1 || service postgresql start
pg() { su postgres -c "psql -qtAX -c \"$1\""; }
[ "$(pg "SELECT 1 FROM pg_roles WHERE rolname = 'mitetor'")" = 1 ] || pg "CREATE ROLE mitetor LOGIN PASSWORD 'mitetor'"
[ "$(pg "SELECT 1 FROM pg_database WHERE datname = 'mitetor'")" = 1 ] || pg "CREATE DATABASE mitetor OWNER mitetor"
