#!/bin/bash
# db.sh: starts the MariaDB server that HRManagement uses (127.0.0.1:3306) and loads its database.
#   db.sh          start MariaDB if it is not answering; on first use create the database dbo,
#                  the app user hrms/hrms and load schema.sql + seed.sql. Safe to run again.
#   db.sh --reset  the same, then drop dbo and load schema.sql + seed.sql afresh.
# Our own server keeps its files in ${HRMS_DB_DIR:-/tmp/hrms-mariadb} (data/, mariadb.log).
# If a MariaDB started by the system already answers on 3306, it only makes sure dbo and the user exist.
set -e

HERE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
DIR="${HRMS_DB_DIR:-/tmp/hrms-mariadb}"
DATA="$DIR/data"
SOCK="$DATA/mysqld.sock"
LOG="$DIR/mariadb.log"
ME="$(id -un)"

RESET=0
if [ "$1" = "--reset" ]; then RESET=1; fi

answering() {
    mariadb-admin --no-defaults --protocol=TCP -h 127.0.0.1 -P 3306 -u ping_only \
        --connect-timeout=2 ping >/dev/null 2>&1
}

# the client as the database's root (socket login), on our own socket or on the system's one
CLIENT=()
pick_client() {
    if [ -S "$SOCK" ] && mariadb --no-defaults -S "$SOCK" -u "$ME" -e "select 1" >/dev/null 2>&1; then
        CLIENT=(mariadb --no-defaults -S "$SOCK" -u "$ME")
    elif mariadb -u "$ME" -e "select 1" >/dev/null 2>&1; then
        CLIENT=(mariadb -u "$ME")
    else
        echo "db.sh: MariaDB answers on 127.0.0.1:3306 but root login over its socket failed" >&2
        exit 1
    fi
}

if answering; then
    echo "db.sh: MariaDB is already running on 127.0.0.1:3306"
else
    mkdir -p "$DIR"
    if [ ! -d "$DATA/mysql" ]; then
        echo "db.sh: initialising data directory $DATA"
        mariadb-install-db --no-defaults --user=root --datadir="$DATA" --skip-test-db >"$DIR/install.log" 2>&1 \
            || { echo "db.sh: mariadb-install-db failed, see $DIR/install.log" >&2; exit 1; }
    else
        echo "db.sh: reusing data directory $DATA"
    fi
    echo "db.sh: starting mariadbd (log $LOG)"
    setsid nohup mariadbd --no-defaults --user=root --datadir="$DATA" --port=3306 \
        --bind-address=127.0.0.1 --socket="$SOCK" --pid-file="$DATA/mariadbd.pid" \
        --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
        >>"$LOG" 2>&1 </dev/null &
    n=0
    until answering; do
        n=$((n + 1))
        if [ $n -gt 60 ]; then
            echo "db.sh: MariaDB did not answer within 60 s, see $LOG" >&2
            exit 1
        fi
        sleep 1
    done
    echo "db.sh: MariaDB is up on 127.0.0.1:3306"
fi

pick_client

for h in localhost 127.0.0.1 %; do
    "${CLIENT[@]}" -e "CREATE USER IF NOT EXISTS 'hrms'@'$h' IDENTIFIED BY 'hrms';
                       GRANT ALL ON dbo.* TO 'hrms'@'$h';"
done

load() {
    "${CLIENT[@]}" -e "CREATE DATABASE dbo CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci"
    "${CLIENT[@]}" dbo <"$HERE/schema.sql"
    "${CLIENT[@]}" dbo <"$HERE/seed.sql"
}

if [ $RESET = 1 ]; then
    "${CLIENT[@]}" -e "DROP DATABASE IF EXISTS dbo"
    load
    echo "db.sh: database dbo dropped and loaded again (schema.sql, seed.sql)"
elif [ -z "$("${CLIENT[@]}" -N -e "SHOW DATABASES LIKE 'dbo'")" ]; then
    load
    echo "db.sh: database dbo created (schema.sql, seed.sql)"
else
    echo "db.sh: database dbo exists, left as it is"
fi
echo "db.sh: user hrms/hrms ready"
