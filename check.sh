#!/usr/bin/env bash
# Installs what the project needs from Debian's packages, starts MariaDB with the program's default
# login (root, empty password), loads the schema, then builds everything and runs every test.
# Run it as root.
set -euo pipefail
cd "$(dirname "$0")"
export DEBIAN_FRONTEND=noninteractive
apt-get update
apt-get install -y mono-complete mariadb-server unixodbc odbc-mariadb xvfb
service mariadb status >/dev/null || service mariadb start
mariadb -e "ALTER USER root@localhost IDENTIFIED VIA mysql_native_password USING PASSWORD('') OR unix_socket"
mariadb < 002_MonitorDePedidos/schema.sql
# BasesDD.AbrirBdD connects through the driver named "MariaDB Unicode"; odbc-mariadb registers it.
odbcinst -q -d -n "MariaDB Unicode" >/dev/null || printf '[MariaDB Unicode]\nDriver=libmaodbc.so\n' | odbcinst -i -d -r
export MONO_IOMAP=all
dotnet test Programa.sln
