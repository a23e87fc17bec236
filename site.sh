#!/usr/bin/env bash
# bash site.sh start: installs what is missing, builds, creates the database from src/schema.sql and
#   serves the site on 127.0.0.1:8080 (fastcgi-mono-server4 behind nginx); prints the address to open.
# bash site.sh test: the same, then the tests in tests/.
set -euo pipefail
cd "$(dirname "$0")"
packages="mono-runtime libmono-system-web4.0-cil libmono-system-web-extensions4.0-cil libmono-system-configuration4.0-cil
  libmono-system-data4.0-cil mono-fastcgi-server4 nginx-light postgresql binutils-mingw-w64-x86-64 curl"
if ! dpkg -s $packages >/dev/null 2>&1; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $packages >/dev/null
fi
(cd src && npm install --no-audit --no-fund --silent)
dotnet build src/App.vbproj -nologo -v q

# The old web server, if any, stops first: it holds connections to the database.
mkdir -p .run/tmp
pkill -f fastcgi-mono-server4 || true
pkill -f "nginx -p .run/" || true
sleep 1

# PostgreSQL: a new database from the schema on every start.
pg_ctlcluster "$(ls /etc/postgresql | sort -n | tail -1)" main start 2>/dev/null || true
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<'SQL'
DROP DATABASE IF EXISTS indent;
DROP ROLE IF EXISTS indent;
CREATE ROLE indent LOGIN PASSWORD 'indent';
CREATE DATABASE indent OWNER indent;
SQL
PGPASSWORD=indent psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U indent -d indent -f src/schema.sql

# The web server.
nohup fastcgi-mono-server4 --applications=/:"$PWD/src" --socket=tcp:127.0.0.1:9000 >.run/mono.log 2>&1 &
nginx -p .run/ -c "$PWD/nginx.conf"
for _ in $(seq 60); do
    curl -sf -o /dev/null http://127.0.0.1:8080/SignIn.aspx && break
    sleep 2
done

if [ "${1:-start}" = test ]; then
    dotnet test tests/ItemStockReport.Tests -nologo
else
    echo "Sign in at http://127.0.0.1:8080/SignIn.aspx (stand-in; the report is http://127.0.0.1:8080/ItemStockReport.aspx)"
fi
