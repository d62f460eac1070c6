#!/bin/sh
# Starts Debian's PostgreSQL cluster and makes database shopaid anew from schema.sql and sample.sql,
# owned by the login shopaid that the site's Web.config names.
set -e
cd "$(dirname "$0")"
VERSION=$(ls /usr/lib/postgresql | sort -n | tail -1)
pg_lsclusters -h | grep -q "^$VERSION main" || pg_createcluster "$VERSION" main
pg_ctlcluster "$VERSION" main status >/dev/null || pg_ctlcluster "$VERSION" main start
PORT=$(pg_lsclusters -h | awk -v v="$VERSION" '$1 == v && $2 == "main" { print $3 }')
run() { runuser -u postgres -- psql -q -p "$PORT" -v ON_ERROR_STOP=1 "$@"; }
run -c "DROP DATABASE IF EXISTS shopaid" \
    -c "DO \$\$ BEGIN CREATE ROLE shopaid LOGIN PASSWORD 'shopaid'; EXCEPTION WHEN duplicate_object THEN NULL; END \$\$" \
    -c "CREATE DATABASE shopaid OWNER shopaid" \
    -c "ALTER DATABASE shopaid SET search_path = dbo, public"
cat schema.sql sample.sql | run -d shopaid -c "SET ROLE shopaid" -f -
echo "PostgreSQL $VERSION on port $PORT: database shopaid ready"
