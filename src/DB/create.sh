#!/usr/bin/env bash
# Creates the database named by $1 (default h1280qfa) with its owner $PGUSER / $PGPASSWORD and
# loads every schema file of this folder in name order. Runs as root (through su postgres).
set -euo pipefail
db=${1:-h1280qfa}
user=${PGUSER:-h1280qfa}
pass=${PGPASSWORD:-h1280qfa}
here=$(cd "$(dirname "$0")" && pwd)
su postgres -c "env -u PGHOST -u PGPORT -u PGUSER -u PGPASSWORD -u PGDATABASE psql -q -v ON_ERROR_STOP=1" <<SQL
DROP DATABASE IF EXISTS $db WITH (FORCE);
DO \$\$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_roles WHERE rolname = '$user') THEN
    CREATE ROLE $user LOGIN PASSWORD '$pass';
  END IF;
END \$\$;
CREATE DATABASE $db OWNER $user ENCODING 'UTF8' TEMPLATE template0;
SQL
for f in "$here"/*.sql; do
  PGPASSWORD=$pass psql -q -v ON_ERROR_STOP=1 -h "${PGHOST:-localhost}" -U "$user" -d "$db" -f "$f"
done
