#!/usr/bin/env bash
# Stops what scripts/start-services.sh started: the SQL Server stand-in and the private PostgreSQL cluster.
state=${STANDIN_STATE:-/tmp/retail-standin}
if [ -f "$state/standin.pid" ]; then kill "$(cat "$state/standin.pid")" 2>/dev/null; rm -f "$state/standin.pid"; fi
if [ -f "$state/pgdata/PG_VERSION" ]; then
  runuser -u postgres -- /usr/lib/postgresql/15/bin/pg_ctl -D "$state/pgdata" -m fast stop >/dev/null 2>&1 || true
fi
