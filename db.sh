#!/bin/bash
# Starts the local PostgreSQL server where it isn't running, then creates the database named
# (Database1 unless given) and loads src/Database1.sql into it where they are missing.
set -e
db=${1:-Database1}
read -r version cluster _ < <(pg_lsclusters -h)
pg_ctlcluster "$version" "$cluster" status >/dev/null || pg_ctlcluster "$version" "$cluster" start
sql() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -qAt "$@"; }
sql -c "ALTER USER postgres PASSWORD 'postgres'"
[ "$(sql -v db="$db" <<< "SELECT 1 FROM pg_database WHERE datname = :'db'")" = 1 ] || sql -v db="$db" <<< 'CREATE DATABASE :"db"'
sql -d "$db" < "$(dirname "$0")/src/Database1.sql"
