#!/bin/bash
# Prepares this machine (as root) for the build, the tests and the example: installs Mono and
# PostgreSQL where they are missing, starts PostgreSQL and makes the role "shop" and the database
# "shop" anew with db/schema.sql. With the argument "sample" it also loads db/sample.sql.
set -euo pipefail
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v pg_ctlcluster >/dev/null; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q mono-devel postgresql
fi
read -r version cluster _ status _ < <(pg_lsclusters -h | head -1)
[ "$status" = online ] || pg_ctlcluster "$version" "$cluster" start
PGOPTIONS="-c client_min_messages=warning" runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 -c "DROP DATABASE IF EXISTS shop" -c "DROP ROLE IF EXISTS shop" \
    -c "CREATE ROLE shop LOGIN PASSWORD 'shop'" -c "CREATE DATABASE shop OWNER shop"
for file in db/schema.sql ${1:+db/$1.sql}; do
    PGPASSWORD=shop psql -q -v ON_ERROR_STOP=1 -h localhost -U shop -d shop -f "$file"
done
