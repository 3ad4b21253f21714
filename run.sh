#!/usr/bin/env bash
# Control de Recepción: one script for the two commands of the README.
#   ./run.sh test    build everything and run every test (against MariaDB behind the SQL Server stand-in)
#   ./run.sh start   start the program with MariaDB and the SQL Server stand-in
# It installs what the machine lacks (Debian packages), starts MariaDB, loads 001_ControlRecepcion/db
# afresh into the database Evtanor, builds the solution and starts the stand-in on 127.0.0.1:1433.
set -euo pipefail
cd "$(dirname "$0")"
# The program runs in the culture it was written for (Spanish, Spain): dates with "/" and a decimal comma.
export MONO_IOMAP=all

PAQUETES="mono-complete xvfb xauth mariadb-server odbc-mariadb tdsodbc unixodbc"
falta=""
for p in $PAQUETES; do dpkg -s "$p" >/dev/null 2>&1 || falta="$falta $p"; done
if [ -n "$falta" ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q $falta
fi

# MariaDB
if ! mysqladmin ping >/dev/null 2>&1; then
    (mysqld_safe >/tmp/mysqld_safe.log 2>&1 &)
    for _ in $(seq 60); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
fi
mysql -e "DROP DATABASE IF EXISTS Evtanor; CREATE DATABASE Evtanor CHARACTER SET utf8mb4;
          CREATE USER IF NOT EXISTS 'evtanor'@'localhost' IDENTIFIED BY 'evtanor';
          GRANT ALL ON Evtanor.* TO 'evtanor'@'localhost';"
for f in 001_ControlRecepcion/db/*.sql; do mysql --default-character-set=utf8mb4 Evtanor < "$f"; done

dotnet build ControlRecepcion.slnx -nologo -v q

# SQL Server stand-in
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
    mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe 1433 >/tmp/sqlserver.log 2>&1 &
    trap 'kill $! 2>/dev/null || true' EXIT
    for _ in $(seq 30); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 1; done
fi

case "${1:-}" in
    test)  LANG=es_ES.UTF-8 xvfb-run -a dotnet test ControlRecepcion.slnx --no-build -nologo ;;
    start) LANG=es_ES.UTF-8 mono 001_ControlRecepcion/src/bin/Debug/net48/ControlRecepcion.exe ;;
    *)     echo "uso: $0 test|start" >&2; exit 2 ;;
esac
