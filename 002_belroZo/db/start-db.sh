#!/bin/bash
# Starts MariaDB where it is not running, creates the belroZo database and its TCP user, and
# loads schema.sql and seed.sql where the schema is not loaded yet. Run as root. Quiet; exits
# non-zero on failure. Idempotent: a second run changes nothing.
#
#   BELROZO_DB           database name            (default belrozo)
#   BELROZO_DB_USER      user name                (default belrozo)
#   BELROZO_DB_PASSWORD  user password            (default belrozo)
#   BELROZO_DB_RESET=1   or option --reset: drop the database and load it anew (for tests)
#   --center             then the same for the central database that frmProTransOnline reads:
#                        BELROZO_CENTER_DB (default dbdatacenter), BELROZO_CENTER_DB_USER (default dbuser),
#                        BELROZO_CENTER_DB_PASSWORD (default YOUR_DB_PASSWORD)
set -u

DB="${BELROZO_DB:-belrozo}"
DB_USER="${BELROZO_DB_USER:-belrozo}"
DB_PASS="${BELROZO_DB_PASSWORD:-belrozo}"
RESET="${BELROZO_DB_RESET:-0}"
CENTER=0
for arg in "$@"; do
    case "$arg" in
        --reset) RESET=1 ;;
        --center) CENTER=1 ;;
        *) echo "start-db.sh: unknown option: $arg" >&2; exit 2 ;;
    esac
done
HERE="$(cd "$(dirname "$0")" && pwd)"

die() { echo "start-db.sh: $*" >&2; exit 1; }

[ "$(id -u)" = "0" ] || die "run as root"
[[ "$DB" =~ ^[A-Za-z0-9_]+$ ]] || die "bad database name: $DB"
[[ "$DB_USER" =~ ^[A-Za-z0-9_]+$ ]] || die "bad user name: $DB_USER"
[ -f "$HERE/schema.sql" ] && [ -f "$HERE/seed.sql" ] || die "schema.sql or seed.sql missing in $HERE"

# root reaches the server through the local socket (unix_socket authentication).
sql() { mysql --protocol=socket -u root -N -B "$@"; }
alive() { mysqladmin --protocol=socket -u root ping >/dev/null 2>&1; }

if ! alive; then
    if ! service mariadb start >/dev/null 2>&1; then
        mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld 2>/dev/null
        setsid mysqld_safe >/dev/null 2>&1 < /dev/null &
    fi
    for _ in $(seq 1 60); do
        alive && break
        sleep 1
    done
    alive || die "MariaDB does not answer"
fi

PASS_SQL="${DB_PASS//\\/\\\\}"
PASS_SQL="${PASS_SQL//\'/\'\'}"

if [ "$RESET" = "1" ]; then
    sql -e "DROP DATABASE IF EXISTS \`$DB\`" || die "cannot drop database $DB"
fi

sql <<EOF || die "cannot create database $DB or user $DB_USER"
CREATE DATABASE IF NOT EXISTS \`$DB\` CHARACTER SET utf8 COLLATE utf8_general_ci;
CREATE USER IF NOT EXISTS '$DB_USER'@'localhost' IDENTIFIED BY '$PASS_SQL';
CREATE USER IF NOT EXISTS '$DB_USER'@'127.0.0.1' IDENTIFIED BY '$PASS_SQL';
ALTER USER '$DB_USER'@'localhost' IDENTIFIED BY '$PASS_SQL';
ALTER USER '$DB_USER'@'127.0.0.1' IDENTIFIED BY '$PASS_SQL';
GRANT ALL PRIVILEGES ON \`$DB\`.* TO '$DB_USER'@'localhost';
GRANT ALL PRIVILEGES ON \`$DB\`.* TO '$DB_USER'@'127.0.0.1';
FLUSH PRIVILEGES;
EOF

# schema.sql creates only the tables that are missing, so it runs every time (a table added since
# a database was loaded comes in); the seed counts as loaded when headbill has its row (seed.sql is
# one transaction).
sql --default-character-set=utf8 "$DB" < "$HERE/schema.sql" || die "schema.sql failed on $DB"
n="$(sql -e "SELECT COUNT(*) FROM \`$DB\`.headbill")" || die "cannot read headbill of $DB"
if [ "$n" = "0" ]; then
    sql --default-character-set=utf8 "$DB" < "$HERE/seed.sql" || die "seed.sql failed on $DB"
fi
if [ "$CENTER" = "1" ]; then
    BELROZO_DB="${BELROZO_CENTER_DB:-dbdatacenter}" BELROZO_DB_USER="${BELROZO_CENTER_DB_USER:-dbuser}" \
        BELROZO_DB_PASSWORD="${BELROZO_CENTER_DB_PASSWORD:-YOUR_DB_PASSWORD}" BELROZO_DB_RESET="$RESET" \
        bash "$HERE/start-db.sh" || exit 1
fi
exit 0
