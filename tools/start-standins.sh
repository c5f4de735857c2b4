#!/bin/bash
# Starts PostgreSQL, a fresh company database (when named, or when "velvezo" does not exist yet),
# and the stand-ins the program talks to. Usage: tools/start-standins.sh [database]
set -euo pipefail
cd "$(dirname "$0")/.."
bash database/start-postgres.sh
if [ -n "${1:-}" ]; then
    bash database/create.sh "$1"
elif ! runuser -u postgres -- psql -Atqc "select 1 from pg_database where datname='velvezo'" | grep -q 1; then
    bash database/create.sh velvezo
fi
bash stubs/SqlServer/start.sh
for s in stubs/*/start.sh; do
    [ "$s" = stubs/SqlServer/start.sh ] || bash "$s"
done
