#!/usr/bin/env bash
# Sets up this Debian machine (as root) and builds the program, then runs the tests
# (./run.sh test, on a freshly loaded database) or the program (./run.sh start, keeping the data
# of a MariaDB that already runs). MariaDB in MSSQL mode stands in for SQL Server.
set -euo pipefail
cd "$(dirname "$0")"
mode=${1:-start}

need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v mysqld >/dev/null || need+=(mariadb-server)
command -v Xvfb >/dev/null || need+=(xvfb)
command -v xdpyinfo >/dev/null || need+=(x11-utils)
if [ ${#need[@]} -gt 0 ]; then
    apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y "${need[@]}"
fi

fresh=0
if [ "$(mysql -N -e 'SELECT @@GLOBAL.sql_mode' 2>/dev/null)" != "" ] &&
   ! mysql -N -e 'SELECT @@GLOBAL.sql_mode' | grep -q MSSQL; then
    mysqladmin shutdown
fi
if ! mysqladmin ping --silent >/dev/null 2>&1; then
    mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
    mysqld --user=mysql --sql-mode=MSSQL --bind-address=127.0.0.1 >/tmp/northwind-mariadb.log 2>&1 &
    for _ in $(seq 60); do mysqladmin ping --silent >/dev/null 2>&1 && break; sleep 1; done
fi
if [ "$mode" = test ] || ! mysql -e 'USE northwind' 2>/dev/null; then
    mysql -e "DROP DATABASE IF EXISTS northwind; CREATE DATABASE northwind CHARACTER SET utf8mb4;
              CREATE USER IF NOT EXISTS 'northwind'@'%' IDENTIFIED BY 'northwind';
              GRANT ALL ON northwind.* TO 'northwind'@'%';"
    mysql northwind < db/northwind.sql
fi

# An Xvfb of this run's own, on :99 or else a free display (one left by another run may go away
# under this one); -displayfd prints the display once it takes connections, xdpyinfo waits for it.
if [ -z "${DISPLAY:-}" ]; then
    read -r -t 20 d < <(Xvfb :99 -screen 0 1280x1024x24 -displayfd 1 2>/dev/null) ||
        read -r -t 20 d < <(Xvfb -screen 0 1280x1024x24 -displayfd 1 2>/dev/null)
    export DISPLAY=":$d"
    for _ in $(seq 20); do xdpyinfo >/dev/null 2>&1 && break; sleep 1; done
fi

if [ "$mode" = test ]; then
    dotnet test tests/DRAMEVIAMasterDetailUI.Tests
else
    dotnet build src/DRAMEVIAMasterDetailUI.vbproj
    mono src/bin/Debug/net48/DRAMEVIAMasterDetailUI.exe
fi
