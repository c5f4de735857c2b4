#!/bin/sh
# Starts the Debian PostgreSQL 15 cluster "main" on 127.0.0.1:5432 if it is not running, and
# waits until it answers. Installs nothing. Host lines of pg_hba.conf (Debian default) use
# scram-sha-256 password authentication for 127.0.0.1.
set -e
VER=15
CLUSTER=main
if ! pg_lsclusters -h 2>/dev/null | awk -v v=$VER -v c=$CLUSTER '$1==v && $2==c {print $4}' | grep -q online; then
    pg_ctlcluster $VER $CLUSTER start
fi
i=0
until pg_isready -q -h 127.0.0.1 -p 5432; do
    i=$((i+1))
    if [ $i -gt 60 ]; then echo "PostgreSQL does not answer on 127.0.0.1:5432" >&2; exit 1; fi
    sleep 1
done
