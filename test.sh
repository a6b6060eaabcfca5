#!/usr/bin/env bash
# Installs what is missing (Mono, PostgreSQL), starts PostgreSQL, creates the role and database of
# the connection string in example/Web.config, loads src/Database and the example bill, then builds
# and runs the tests.
set -euo pipefail
cd "$(dirname "$0")"

asroot() { if [ "$(id -u)" = 0 ]; then "$@"; else sudo "$@"; fi; }

missing=()
for p in mono-devel libmono-system-web4.0-cil libgdiplus postgresql; do
    dpkg -s "$p" >/dev/null 2>&1 || missing+=("$p")
done
if [ ${#missing[@]} -gt 0 ]; then
    asroot apt-get update
    asroot env DEBIAN_FRONTEND=noninteractive apt-get install -y "${missing[@]}"
fi

version=$(ls /usr/lib/postgresql | sort -n | tail -n 1)
pg_lsclusters -h | grep -q "^$version main" || asroot pg_createcluster "$version" main
if ! pg_lsclusters -h | grep -q "^$version main .* online"; then
    # A postmaster that was killed leaves its socket lock behind; its pid may since belong to another process.
    lock=/var/run/postgresql/.s.PGSQL.$(pg_lsclusters -h | awk -v v="$version" '$1 == v && $2 == "main" {print $3}').lock
    pid=$(head -n 1 "$lock" 2>/dev/null || true)
    [ -z "$pid" ] || ps -o stat=,comm= -p "$pid" | grep -Eq '^[^Z][^ ]* +postgres$' || asroot rm -f "$lock"
    asroot pg_ctlcluster "$version" main start
fi

cs=$(sed -n 's/.*connectionString="\([^"]*\)".*/\1/p' example/Web.config)
setting() { tr ';' '\n' <<<"$cs" | sed -n "s/^$1=//p"; }
host=$(setting Host) port=$(setting Port) db=$(setting Database) user=$(setting Username) pass=$(setting Password)
aspg() { asroot runuser -u postgres -- "$@"; }
aspg psql -p "$port" -tAc "SELECT 1 FROM pg_roles WHERE rolname = '$user'" | grep -q 1 ||
    aspg psql -p "$port" -c "CREATE ROLE \"$user\" LOGIN PASSWORD '$pass'"
aspg psql -p "$port" -tAc "SELECT 1 FROM pg_database WHERE datname = '$db'" | grep -q 1 ||
    aspg createdb -p "$port" -O "$user" "$db"
PGPASSWORD=$pass psql -h "$host" -p "$port" -U "$user" -d "$db" -q -v ON_ERROR_STOP=1 \
    -f src/Database/Schema.sql -f example/Bill.sql

dotnet test tests
