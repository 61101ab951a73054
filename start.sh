#!/bin/bash
# Builds the app, then starts PostgreSQL, fastcgi-mono-server4 and nginx on 127.0.0.1:8080.
set -euo pipefail
cd "$(dirname "$0")"
mkdir -p .run

dotnet build src/App.vbproj -nologo -v:q

pg_ctlcluster 15 main start 2>/dev/null || true
if [ -z "$(runuser -u postgres -- psql -tAc "SELECT 1 FROM pg_database WHERE datname = 'indentsearch'")" ]; then
    runuser -u postgres -- psql -q -c "CREATE ROLE indentsearch LOGIN PASSWORD 'indentsearch'" \
        -c "CREATE DATABASE indentsearch OWNER indentsearch"
    PGPASSWORD=indentsearch psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U indentsearch -d indentsearch \
        -f src/App_Data/IndentSearch.sql -f src/App_Data/SampleData.sql
fi

if [ ! -f .run/nginx.pid ] || ! kill -0 "$(cat .run/nginx.pid)" 2>/dev/null; then
    nohup fastcgi-mono-server4 /applications=/:"$PWD/src/" /socket=tcp:127.0.0.1:9000 > .run/fastcgi.log 2>&1 &
    nginx -p "$PWD/" -c conf/nginx.conf
fi

url="http://127.0.0.1:8080/PharmacyStore/IndentSearchResult.aspx?slno=1&inno=IND-0001&intdate=01/12/2026&desc=Main%20Pharmacy"
for i in $(seq 60); do
    curl -sf -o /dev/null "$url" && break
    sleep 1
done
echo "$url"
