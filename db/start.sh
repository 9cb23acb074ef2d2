#!/bin/bash
# Starts a private MariaDB for a run of the programs or the tests, creates the login user and
# loads db/schema.sql. Usage: bash db/start.sh [DATADIR]   (stop: kill "$(cat DATADIR/mariadbd.pid)")
# Login afterwards as server 127.0.0.1, user root, password collect (database `root`).
set -e
HERE="$(cd "$(dirname "$0")" && pwd)"
D="${1:-/tmp/app-db}"
S="$D/mysql.sock"
mkdir -p "$D"
if [ ! -d "$D/mysql" ]; then
  mariadb-install-db --no-defaults --user=root --basedir=/usr --datadir="$D" \
    --auth-root-authentication-method=normal --skip-test-db > "$D/install.log" 2>&1
fi
mariadbd --no-defaults --user=root --datadir="$D" --socket="$S" --port=3306 --bind-address=127.0.0.1 \
  --skip-name-resolve --old-mode=NO_NULL_COLLATION_IDS --character-set-server=utf8mb4 \
  --collation-server=utf8mb4_general_ci --lower-case-table-names=1 --pid-file="$D/mariadbd.pid" \
  > "$D/server.log" 2>&1 &
for i in $(seq 1 60); do
  mariadb-admin --no-defaults --socket="$S" -uroot ping > /dev/null 2>&1 && break
  sleep 1
done
mariadb --no-defaults --socket="$S" -uroot <<SQL
CREATE OR REPLACE USER 'root'@'127.0.0.1' IDENTIFIED BY 'collect';
GRANT ALL PRIVILEGES ON *.* TO 'root'@'127.0.0.1' WITH GRANT OPTION;
FLUSH PRIVILEGES;
SQL
mariadb --no-defaults --socket="$S" -uroot < "$HERE/schema.sql"
echo "MariaDB ready on 127.0.0.1:3306 (pid $(cat "$D/mariadbd.pid"))"
