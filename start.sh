#!/usr/bin/env bash
# Starts the program: PostgreSQL with db/ loaded, the build, Mono's FastCGI server running src/
# and nginx in front of it on 127.0.0.1:$PORT (8080 unless set).
set -euo pipefail
cd "$(dirname "$0")"
ROOT=$PWD
PORT=${PORT:-8080}

pg_ctlcluster 15 main status >/dev/null || pg_ctlcluster 15 main start
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<'SQL'
SELECT 'CREATE ROLE fennoren LOGIN PASSWORD ''fennoren''' WHERE NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'fennoren')
\gexec
SET client_min_messages = warning;
DROP DATABASE IF EXISTS fennoren WITH (FORCE);
CREATE DATABASE fennoren OWNER fennoren;
SQL
for f in db/schema.sql db/data.sql "$@"; do
  PGPASSWORD=fennoren psql -q -v ON_ERROR_STOP=1 -h localhost -U fennoren -d fennoren -f "$f"
done

dotnet build -nologo -v q src/FennorenBillTransaction.vbproj

mkdir -p run
[ -f run/nginx.pid ] && nginx -c "$ROOT/run/nginx.conf" -s stop 2>/dev/null || true
for i in $(seq 50); do [ -f run/nginx.pid ] || break; sleep 0.1; done
pkill -f "fastcgi-mono-server4.*$ROOT" || true
rm -f run/fastcgi.sock
sed "s|@PORT@|$PORT|g; s|@ROOT@|$ROOT|g" host/nginx.conf > run/nginx.conf
nohup fastcgi-mono-server4 --applications=/:"$ROOT/src" --socket=unix:"$ROOT/run/fastcgi.sock" >run/fastcgi.log 2>&1 &
for i in $(seq 50); do [ -S run/fastcgi.sock ] && break; sleep 0.2; done
chmod 666 run/fastcgi.sock
nginx -c "$ROOT/run/nginx.conf"
echo "ShowJalneLor: http://127.0.0.1:$PORT/ShowJalneLor.aspx"
