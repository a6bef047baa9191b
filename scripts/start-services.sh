#!/usr/bin/env bash
# Starts the services the tests and programs need: a private PostgreSQL 15 cluster on 127.0.0.1:55432 and the
# SQL Server stand-in (stubs/sqlserver) on 127.0.0.1:1433, which hands its work on to that cluster.
# Source it (". scripts/start-services.sh", as .ci/run does) or run it; it is idempotent. scripts/stop-services.sh
# stops both. Exports STANDIN_SQL_CONNECTION (the connection string the tests use, without Initial Catalog).
_standin_start() {
  local root state pgbin port pgport
  root=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
  state=${STANDIN_STATE:-/tmp/retail-standin}
  pgbin=/usr/lib/postgresql/15/bin
  port=${STANDIN_PORT:-1433}
  pgport=${STANDIN_PGPORT:-55432}
  mkdir -p "$state"; chmod 777 "$state"
  if ! "$pgbin/pg_isready" -q -h 127.0.0.1 -p "$pgport"; then
    if [ ! -f "$state/pgdata/PG_VERSION" ]; then
      rm -rf "$state/pgdata"; mkdir -p "$state/pgdata"; chown postgres "$state/pgdata"
      runuser -u postgres -- "$pgbin/initdb" -D "$state/pgdata" -U postgres --auth=trust -E UTF8 --locale=C.UTF-8 >"$state/initdb.log" 2>&1 \
        || { cat "$state/initdb.log"; return 1; }
    fi
    runuser -u postgres -- "$pgbin/pg_ctl" -D "$state/pgdata" -l "$state/postgres.log" -w \
      -o "-h 127.0.0.1 -p $pgport -k $state -c max_connections=300 -c fsync=off -c synchronous_commit=off -c full_page_writes=off" start \
      || { cat "$state/postgres.log"; return 1; }
  fi
  if ! (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; then
    dotnet build "$root/stubs/sqlserver/SqlServerStandIn.csproj" -c Release -nologo -v quiet -clp:ErrorsOnly -o "$state/standin" || return 1
    STANDIN_PG="Host=127.0.0.1;Port=$pgport;Username=postgres" nohup dotnet "$state/standin/SqlServerStandIn.dll" "$port" \
      >"$state/standin.log" 2>&1 </dev/null &
    echo $! >"$state/standin.pid"
    local i
    for i in $(seq 1 120); do
      (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && break
      sleep 0.5
    done
    (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null || { cat "$state/standin.log"; return 1; }
  fi
  export STANDIN_SQL_CONNECTION="Data Source=127.0.0.1,$port;User ID=sa;Password=standin;Encrypt=False;"
  export STANDIN_PGPORT=$pgport STANDIN_STATE=$state
  echo "services: PostgreSQL on 127.0.0.1:$pgport, SQL Server stand-in on 127.0.0.1:$port (log $state/standin.log)"
}
_standin_start
