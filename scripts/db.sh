#!/usr/bin/env bash
# The project's own MariaDB instance (config db/my.cnf; data, socket and log in .db/).
#   bash scripts/db.sh          start it if needed, create the user, load db/schema.sql (rows stay)
#   bash scripts/db.sh --reset  the same, but drop the three databases first (also done when schema.sql changed)
#   bash scripts/db.sh --stop   stop it
# DB_DIR and DB_PORT (default .db/ and 13306) run another instance, e.g. one per developer.
set -euo pipefail
ROOT=$(cd "$(dirname "$0")/.." && pwd)
D=${DB_DIR:-$ROOT/.db}; SOCK=$D/mysqld.sock; U=$(id -un)
cli() { mariadb --no-defaults --socket="$SOCK" -u "$U" "$@"; }
up() { mariadb-admin --no-defaults --socket="$SOCK" -u "$U" ping >/dev/null 2>&1; }
if [ "${1:-}" = --stop ]; then
  up && mariadb-admin --no-defaults --socket="$SOCK" -u "$U" shutdown
  exit 0
fi
if ! up; then
  mkdir -p "$D"
  if [ ! -d "$D/data/mysql" ]; then
    mariadb-install-db --defaults-file="$ROOT/db/my.cnf" --datadir="$D/data" --user="$U" \
      --auth-root-authentication-method=socket --skip-test-db >"$D/install.log" 2>&1 || { cat "$D/install.log"; exit 1; }
  fi
  setsid mariadbd --defaults-file="$ROOT/db/my.cnf" --datadir="$D/data" --port="${DB_PORT:-13306}" --socket="$SOCK" --pid-file="$D/mysqld.pid" \
    --log-error="$D/mysqld.log" --user="$U" </dev/null >/dev/null 2>&1 &
  pid=$!
  for _ in $(seq 150); do up && break; kill -0 $pid 2>/dev/null || break; sleep 0.2; done
  up || { echo "MariaDB did not start; see $D/mysqld.log:"; tail -n 20 "$D/mysqld.log"; exit 1; }
fi
sum=$(sha1sum "$ROOT/db/schema.sql" | cut -d' ' -f1)
if [ "${1:-}" = --reset ] || [ "$(cat "$D/schema.sha1" 2>/dev/null)" != "$sum" ]; then
  cli -e "DROP DATABASE IF EXISTS masinf; DROP DATABASE IF EXISTS prcmng; DROP DATABASE IF EXISTS prdinf;"
fi
cli < "$ROOT/db/schema.sql"
cli -e "CREATE USER IF NOT EXISTS mcnuser@'%' IDENTIFIED BY 'mcnpass';
  GRANT ALL ON masinf.* TO mcnuser@'%'; GRANT ALL ON prcmng.* TO mcnuser@'%'; GRANT ALL ON prdinf.* TO mcnuser@'%';"
echo "$sum" >"$D/schema.sha1"
