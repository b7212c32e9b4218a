#!/usr/bin/env bash
# Builds, starts and tests the program.
#   ./run.sh build   build every project
#   ./run.sh start   start the database stand-in, the FastCGI server and nginx in the background
#   ./run.sh stop    stop them
#   ./run.sh serve   build, start, and keep serving until Ctrl-C (for a person: http://127.0.0.1:$PORT/)
#   ./run.sh test    build, start, run the tests, stop; prints "N passed, N failed"
# Settings (environment): PORT (web, 8080), FCGI_PORT (9000), RUN_DIR (/tmp/timelive-run).
# The database is the SQL Server stand-in of stubs/SqlServer, on the port that the site's web.config names
# (LiveConnectionString), loaded with the schema script App_Data/TimeLive.sql at each start.
set -u
ROOT=$(cd "$(dirname "$0")" && pwd)
SITE=$ROOT/TimeLive/src
PORT=${PORT:-8080}
FCGI_PORT=${FCGI_PORT:-9000}
RUN=${RUN_DIR:-/tmp/timelive-run}
DB_PORT=$(sed -n 's/.*name="LiveConnectionString".*Data Source=127.0.0.1,\([0-9]*\);.*/\1/p' "$SITE/web.config")
export MONO_IOMAP=all

build() {
    dotnet build "$ROOT/stubs/SqlServer/SqlServer.csproj" -c Release -nologo -v q || return 1
    dotnet build "$SITE/App.vbproj" -nologo -v q || return 1
    dotnet build "$ROOT/tests/TimeLive.Tests/TimeLive.Tests.vbproj" -nologo -v q || return 1
}

wait_port() { # host port seconds
    for _ in $(seq 1 "$3"); do
        (exec 3<>"/dev/tcp/$1/$2") 2>/dev/null && return 0
        sleep 1
    done
    echo "nothing answers on $1:$2" >&2; return 1
}

start() {
    stop >/dev/null 2>&1
    mkdir -p "$RUN"
    dotnet "$ROOT/stubs/SqlServer/bin/Release/net10.0/SqlServerStandIn.dll" --port "$DB_PORT" --db :memory: \
        --script "$SITE/App_Data/TimeLive.sql" >"$RUN/sqlserver.log" 2>&1 &
    echo $! >"$RUN/sqlserver.pid"
    wait_port 127.0.0.1 "$DB_PORT" 60 || { cat "$RUN/sqlserver.log"; return 1; }
    fastcgi-mono-server4 /applications=/:"$SITE"/ /socket=tcp:127.0.0.1:"$FCGI_PORT" \
        >"$RUN/fastcgi.log" 2>&1 &
    echo $! >"$RUN/fastcgi.pid"
    sed -e "s|@RUN@|$RUN|g" -e "s|@SITE@|$SITE|g" -e "s|@PORT@|$PORT|g" -e "s|@FCGI_PORT@|$FCGI_PORT|g" \
        "$ROOT/host/nginx.conf" >"$RUN/nginx.conf"
    nginx -c "$RUN/nginx.conf" -p "$RUN" || return 1
    wait_port 127.0.0.1 "$FCGI_PORT" 60 || return 1
    echo "serving http://127.0.0.1:$PORT/"
}

stop() {
    [ -f "$RUN/nginx.pid" ] && kill "$(cat "$RUN/nginx.pid")" 2>/dev/null
    for p in fastcgi sqlserver; do
        [ -f "$RUN/$p.pid" ] && kill "$(cat "$RUN/$p.pid")" 2>/dev/null && rm -f "$RUN/$p.pid"
    done
    return 0
}

run_tests() {
    build || return 1
    start || { stop; return 1; }
    dotnet test "$ROOT/tests/TimeLive.Tests/TimeLive.Tests.vbproj" --no-build -nologo -e SITE_URL="http://127.0.0.1:$PORT/" 2>&1 \
        | tee "$RUN/test.log"
    local rc=${PIPESTATUS[0]}
    stop
    awk '/(Passed|Failed)! +- Failed:/{gsub(",","");for(i=1;i<=NF;i++){if($i=="Failed:")f+=$(i+1);if($i=="Passed:")p+=$(i+1);if($i=="Skipped:")s+=$(i+1)}} END{printf "%d passed, %d failed, %d skipped\n",p,f,s}' "$RUN/test.log"
    return "$rc"
}

case "${1:-}" in
    build) build ;;
    start) start ;;
    stop) stop ;;
    serve) build && start && { trap 'stop; exit 0' INT TERM; echo "Ctrl-C stops"; while sleep 3600; do :; done; } ;;
    test) run_tests ;;
    *) sed -n '2,9p' "$0"; exit 2 ;;
esac
