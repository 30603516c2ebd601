#!/usr/bin/env bash
# tools/db.sh - the project's private MariaDB (the database behind the SQL Server stand-in).
#
#   bash tools/db.sh start        start MariaDB (127.0.0.1:3306) and create database Pribetia from
#                                 003_RalriTec/Database when it is missing
#   bash tools/db.sh reset        drop and recreate database Pribetia (server started if needed)
#   bash tools/db.sh load FILE..  run SQL file(s) against Pribetia (e.g. a procs file after editing it)
#   bash tools/db.sh sql [ARGS]   open a client: mariadb -h127.0.0.1 -uralritec -pralritec Pribetia [ARGS]
#   bash tools/db.sh stop         stop the server
#   bash tools/db.sh status       say whether it runs
#
# Environment: RALRITEC_DB_DIR (data folder, default /tmp/ralritec-db), RALRITEC_DB_PORT (default 3306).
# The database is built from schema.sql, then every procs/*.sql (sorted), then seed.sql.
# A SQL error names the file and makes the command fail (exit 1).
set -u

ROOT="$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)"
SRC="$ROOT/003_RalriTec/Database"
DIR="${RALRITEC_DB_DIR:-/tmp/ralritec-db}"
PORT="${RALRITEC_DB_PORT:-3306}"
DB=Pribetia
USER_NAME=ralritec
USER_PASS=ralritec
DATA="$DIR/data"
SOCK="$DIR/mariadb.sock"
PIDF="$DIR/mariadb.pid"
LOG="$DIR/mariadb.log"
# SQL Server converts '' and over-long parameter values without raising errors: no STRICT mode.
SQL_MODE="NO_ENGINE_SUBSTITUTION,NO_AUTO_CREATE_USER"
# The server runs as the user who starts it; that user is also its socket-authenticated admin account.
OS_USER="$(id -un)"

die() { echo "db.sh: $*" >&2; exit 1; }

# the admin account over the private socket (server admin only)
root_sql() { mariadb --no-defaults -u"$OS_USER" --socket="$SOCK" --default-character-set=utf8mb4 "$@"; }
# the application user over TCP
user_sql() { mariadb --no-defaults -h127.0.0.1 -P"$PORT" -u"$USER_NAME" -p"$USER_PASS" --default-character-set=utf8mb4 "$@"; }

running() { mariadb-admin --no-defaults -u"$OS_USER" --socket="$SOCK" ping >/dev/null 2>&1; }

db_exists() {
    [ "$(root_sql -N -B -e "SELECT COUNT(*) FROM information_schema.SCHEMATA WHERE SCHEMA_NAME='$DB'")" = "1" ]
}

load_file() {   # load_file FILE : run one file against Pribetia, report errors with the file name
    local f="$1" out
    [ -f "$f" ] || { echo "db.sh: no such file: $f" >&2; return 1; }
    if ! out=$(user_sql --database="$DB" < "$f" 2>&1); then
        local err; err=$(printf '%s\n' "$out" | grep -E '^ERROR' || true)
        echo "db.sh: SQL error in ${f#$ROOT/}: ${err:-$out}" >&2
        return 1
    fi
    return 0
}

create_db() {
    local rc=0 f
    root_sql -e "CREATE DATABASE \`$DB\` CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci" || die "cannot create database $DB"
    [ -f "$SRC/schema.sql" ] && { load_file "$SRC/schema.sql" || rc=1; }
    for f in "$SRC"/procs/*.sql; do
        [ -f "$f" ] || continue
        load_file "$f" || rc=1
    done
    [ -f "$SRC/seed.sql" ] && { load_file "$SRC/seed.sql" || rc=1; }
    [ $rc = 0 ] || { echo "db.sh: database $DB created with errors (fix the file, then: bash tools/db.sh reset)" >&2; return 1; }
    return 0
}

start_server() {
    running && return 0
    mkdir -p "$DIR"
    if [ ! -d "$DATA/mysql" ]; then
        mkdir -p "$DATA"
        mariadb-install-db --no-defaults --user="$OS_USER" --datadir="$DATA" --lower-case-table-names=1 \
            --auth-root-authentication-method=socket --skip-test-db >"$DIR/install.log" 2>&1 \
            || { cat "$DIR/install.log" >&2; die "mariadb-install-db failed (log: $DIR/install.log)"; }
    fi
    if (exec 3<>"/dev/tcp/127.0.0.1/$PORT") 2>/dev/null; then
        die "port $PORT on 127.0.0.1 is already in use by another server (set RALRITEC_DB_PORT or stop it)"
    fi
    setsid mariadbd --no-defaults --user="$OS_USER" --datadir="$DATA" --socket="$SOCK" --pid-file="$PIDF" \
        --port="$PORT" --bind-address=127.0.0.1 --skip-name-resolve \
        --lower-case-table-names=1 --sql-mode="$SQL_MODE" \
        --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
        --log-bin-trust-function-creators=1 --innodb-buffer-pool-size=64M \
        --max-connections=200 --group-concat-max-len=1048576 --max-allowed-packet=64M --log-error="$LOG" </dev/null >/dev/null 2>&1 &
    local i
    for i in $(seq 1 120); do
        running && break
        sleep 0.25
    done
    running || { tail -n 20 "$LOG" >&2; die "MariaDB did not start (log: $LOG)"; }
    root_sql -e "
        DELETE FROM mysql.global_priv WHERE User='';
        CREATE USER IF NOT EXISTS '$USER_NAME'@'%' IDENTIFIED BY '$USER_PASS';
        CREATE USER IF NOT EXISTS '$USER_NAME'@'localhost' IDENTIFIED BY '$USER_PASS';
        GRANT ALL PRIVILEGES ON *.* TO '$USER_NAME'@'%' WITH GRANT OPTION;
        GRANT ALL PRIVILEGES ON *.* TO '$USER_NAME'@'localhost' WITH GRANT OPTION;
        FLUSH PRIVILEGES;" || die "cannot create user $USER_NAME"
}

stop_server() {
    running || { [ -f "$PIDF" ] && rm -f "$PIDF"; return 0; }
    local pid; pid=$(cat "$PIDF" 2>/dev/null)
    [ -n "$pid" ] || die "server answers but $PIDF is missing"
    kill "$pid"
    local i
    for i in $(seq 1 120); do
        kill -0 "$pid" 2>/dev/null || return 0
        sleep 0.25
    done
    die "MariaDB (pid $pid) did not stop"
}

cmd="${1:-}"; [ $# -gt 0 ] && shift
case "$cmd" in
    start)
        start_server
        db_exists || create_db || exit 1
        ;;
    reset)
        start_server
        root_sql -e "DROP DATABASE IF EXISTS \`$DB\`" || die "cannot drop database $DB"
        create_db || exit 1
        ;;
    load)
        running || die "server not running (bash tools/db.sh start)"
        [ $# -gt 0 ] || die "usage: db.sh load FILE..."
        rc=0
        for f in "$@"; do load_file "$f" || rc=1; done
        exit $rc
        ;;
    sql)
        running || die "server not running (bash tools/db.sh start)"
        exec mariadb --no-defaults -h127.0.0.1 -P"$PORT" -u"$USER_NAME" -p"$USER_PASS" --default-character-set=utf8mb4 "$DB" "$@"
        ;;
    stop)
        stop_server
        ;;
    status)
        if running; then echo "running on 127.0.0.1:$PORT (data $DATA)"; else echo "stopped"; exit 1; fi
        ;;
    *)
        echo "usage: bash tools/db.sh start|reset|load FILE..|sql [ARGS]|stop|status" >&2
        exit 2
        ;;
esac
