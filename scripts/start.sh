#!/usr/bin/env bash
# Starts the site with all it needs: PostgreSQL with the schema and seed loaded afresh, the build, and
# mono-fastcgi-server4 behind nginx (stubs/host). Prints the address to open.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
port=${PORT:-8080}
fastcgi_port=${FASTCGI_PORT:-9000}
run=/tmp/security-site
mkdir -p "$run"
bash "$root/scripts/install.sh"

# PostgreSQL: the database and its role, then the schema and seed.
# Wait until it takes connections, starting it whenever it is down: a server that is still starting or
# restarting, or one killed with the machine that left its socket behind, refuses them for a while.
for i in $(seq 1 60); do
    pg_isready -q && break
    pg_ctlcluster 15 main status >/dev/null 2>&1 || pg_ctlcluster 15 main start || true
    sleep 1
done
pg_isready -q || { tail -20 /var/log/postgresql/postgresql-15-main.log >&2; echo "PostgreSQL did not start" >&2; exit 1; }
su postgres -c "psql -q -tc \"SELECT 1 FROM pg_roles WHERE rolname = 'security'\"" | grep -q 1 ||
    su postgres -c "psql -q -c \"CREATE ROLE security LOGIN PASSWORD 'security'\""
su postgres -c "psql -q -tc \"SELECT 1 FROM pg_database WHERE datname = 'security'\"" | grep -q 1 ||
    su postgres -c "psql -q -c 'CREATE DATABASE security OWNER security'"
PGPASSWORD=security PGOPTIONS='-c client_min_messages=warning' psql -q -h 127.0.0.1 -U security -d security -v ON_ERROR_STOP=1 -f "$root/src/App_Data/database.sql" >/dev/null

dotnet build "$root/src/App.vbproj" -nologo -v q

# Stop a site that this script started before, then serve.
for pidfile in "$run/fastcgi.pid" "$run/nginx.pid"; do
    if [ -f "$pidfile" ]; then kill "$(cat "$pidfile")" 2>/dev/null || true; rm -f "$pidfile"; fi
done
sleep 1
nohup fastcgi-mono-server4 /applications=/:"$root/src" /socket=tcp:127.0.0.1:$fastcgi_port >"$run/fastcgi.log" 2>&1 &
echo $! >"$run/fastcgi.pid"
sed -e "s#@RUN@#$run#g" -e "s#@SITE@#$root/src#g" -e "s#@PORT@#$port#g" -e "s#@FASTCGI_PORT@#$fastcgi_port#g" \
    "$root/stubs/host/nginx.conf" >"$run/nginx.conf"
nginx -c "$run/nginx.conf" -p "$run"

for i in $(seq 1 60); do
    curl -sf -o /dev/null "http://127.0.0.1:$port/signin.ashx" && break
    sleep 1
done
curl -sf -o /dev/null "http://127.0.0.1:$port/signin.ashx" || { echo "The site did not start: see $run/fastcgi.log" >&2; exit 1; }
echo "Site: http://127.0.0.1:$port/signin.ashx?UserName=jsmith&PasswordListID=1"
