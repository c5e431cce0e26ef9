#!/usr/bin/env bash
# Starts the project's MariaDB on 127.0.0.1:3307 unless something already answers there, then
# makes each database named as an argument (default obdarel_cv) and loads db/schema.sql into it
# when it has no tables yet, so data survives restarts.
# Data dir, socket, pid and log live under ${EVNOVEL_DB_DIR:-/tmp/evnovel-db}.
# Accounts: root and evnovel (password evnovel), both reachable over TCP from 127.0.0.1.
# Needs Debian's mariadb-server (mariadbd, mariadb-install-db, mariadb client).
set -euo pipefail

here="$(cd "$(dirname "$0")" && pwd)"
dir="${EVNOVEL_DB_DIR:-/tmp/evnovel-db}"
port=3307
sock="$dir/mysqld.sock"
dbs=("$@")
[ ${#dbs[@]} -gt 0 ] || dbs=(obdarel_cv)

tcp=(-h127.0.0.1 -P"$port" -uroot --protocol=tcp)
answers() { mysqladmin "${tcp[@]}" --connect-timeout=2 ping >/dev/null 2>&1; }

userarg=()
[ "$(id -u)" = 0 ] && userarg=(--user=root)
opts=(--lower-case-table-names=1 --sql-mode=NO_ENGINE_SUBSTITUTION
      --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci)

if ! answers; then
  mkdir -p "$dir"
  if [ ! -d "$dir/data/mysql" ]; then
    rm -rf "$dir/data"
    mysql_install_db --no-defaults "${userarg[@]}" --datadir="$dir/data" \
      --auth-root-authentication-method=normal --skip-test-db "${opts[@]}" \
      >"$dir/install.log" 2>&1 || { cat "$dir/install.log" >&2; exit 1; }
  fi
  setsid nohup mysqld --no-defaults "${userarg[@]}" --datadir="$dir/data" \
    --port="$port" --bind-address=127.0.0.1 --socket="$sock" --pid-file="$dir/mysqld.pid" \
    --log-error="$dir/mysqld.log" --skip-name-resolve "${opts[@]}" \
    </dev/null >/dev/null 2>&1 &
  for _ in $(seq 120); do
    mysqladmin -uroot --socket="$sock" ping >/dev/null 2>&1 && break
    sleep 0.5
  done
  mysqladmin -uroot --socket="$sock" ping >/dev/null 2>&1 \
    || { echo "MariaDB did not start; see $dir/mysqld.log" >&2; tail -20 "$dir/mysqld.log" >&2; exit 1; }
  # With skip-name-resolve a TCP client from 127.0.0.1 matches only IP hosts: give root and
  # the program account no-DNS entries (root without a password).
  mysql -uroot --socket="$sock" <<'SQL'
DROP USER IF EXISTS ''@'localhost';
CREATE USER IF NOT EXISTS 'root'@'127.0.0.1' IDENTIFIED BY '';
CREATE USER IF NOT EXISTS 'root'@'::1' IDENTIFIED BY '';
GRANT ALL PRIVILEGES ON *.* TO 'root'@'127.0.0.1' WITH GRANT OPTION;
GRANT ALL PRIVILEGES ON *.* TO 'root'@'::1' WITH GRANT OPTION;
CREATE USER IF NOT EXISTS 'evnovel'@'localhost' IDENTIFIED BY 'evnovel';
CREATE USER IF NOT EXISTS 'evnovel'@'127.0.0.1' IDENTIFIED BY 'evnovel';
CREATE USER IF NOT EXISTS 'evnovel'@'%' IDENTIFIED BY 'evnovel';
GRANT ALL PRIVILEGES ON *.* TO 'evnovel'@'localhost';
GRANT ALL PRIVILEGES ON *.* TO 'evnovel'@'127.0.0.1';
GRANT ALL PRIVILEGES ON *.* TO 'evnovel'@'%';
FLUSH PRIVILEGES;
SQL
  answers || { echo "MariaDB runs but does not answer on 127.0.0.1:$port" >&2; exit 1; }
fi

for db in "${dbs[@]}"; do
  [[ "$db" =~ ^[A-Za-z0-9_]+$ ]] || { echo "bad database name: $db" >&2; exit 1; }
  mysql "${tcp[@]}" -e "CREATE DATABASE IF NOT EXISTS \`$db\` CHARACTER SET utf8mb4"
  n=$(mysql "${tcp[@]}" -N -e "SELECT COUNT(*) FROM information_schema.tables WHERE table_schema='$db'")
  if [ "$n" = 0 ]; then
    mysql "${tcp[@]}" "$db" <"$here/schema.sql"
    echo "loaded db/schema.sql into $db"
  fi
done
