#!/usr/bin/env bash
# ./run.sh       builds and starts the program
# ./run.sh test  builds and runs the tests
set -euo pipefail
cd "$(dirname "$0")"
DB="$PWD/.db"
SQL=(mariadb --protocol=tcp -h 127.0.0.1 -uroot -pYOUR_PASSWORD)

# Make sure a MariaDB server answers on localhost; else start a private one in .db/.
if ! mariadb-admin --protocol=tcp -h 127.0.0.1 ping >/dev/null 2>&1; then
    fresh=no
    if [ ! -d "$DB/data" ]; then
        mkdir -p "$DB"
        mariadb-install-db --user=root --datadir="$DB/data" >"$DB/install.log"
        fresh=yes
    fi
    nohup mariadbd --user=root --datadir="$DB/data" --socket="$DB/mysqld.sock" \
        --bind-address=127.0.0.1 --port=3306 >"$DB/server.log" 2>&1 &
    for _ in $(seq 60); do
        mariadb-admin --socket="$DB/mysqld.sock" ping >/dev/null 2>&1 && break
        sleep 1
    done
    if [ "$fresh" = yes ]; then
        mariadb --socket="$DB/mysqld.sock" -uroot -e "ALTER USER root@localhost IDENTIFIED BY 'YOUR_PASSWORD'"
    fi
fi
"${SQL[@]}" < src/citrussldb.sql

export MONO_IOMAP=all
if [ "${1:-}" = test ]; then
    dotnet build tests
    xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
        tests/bin/Debug/net48/CitrusVerifierIntRec.Tests.dll
else
    dotnet build src
    if [ -n "${DISPLAY:-}" ]; then
        mono src/bin/Debug/net48/CitrusVerifierIntRec.exe
    else
        xvfb-run -a mono src/bin/Debug/net48/CitrusVerifierIntRec.exe
    fi
fi
