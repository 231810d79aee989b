#!/usr/bin/env bash
# Starts or stops the SQL Server stand-in (stubs/SqlStub) on 127.0.0.1:1433.
# The rows of database SBA are kept in stubs/data/SBA.db: sqlite3 stubs/data/SBA.db "select * from INFO"
set -e
cd "$(dirname "$0")"
stop() {
    [ -f sql.pid ] && kill "$(cat sql.pid)" 2>/dev/null || true
    rm -f sql.pid
    for i in $(seq 50); do (echo -n > /dev/tcp/127.0.0.1/1433) 2>/dev/null || return 0; sleep 0.2; done
}
case "$1" in
start)
    stop
    (echo -n > /dev/tcp/127.0.0.1/1433) 2>/dev/null && { echo "127.0.0.1:1433 is in use" >&2; exit 1; }
    mkdir -p data
    dotnet build SqlStub -o SqlStub/bin/out -v q -nologo >/dev/null
    dotnet SqlStub/bin/out/SqlStub.dll data/SBA.db ../src/schema.sql > sql.log 2>&1 &
    echo $! > sql.pid
    for i in $(seq 50); do (echo -n > /dev/tcp/127.0.0.1/1433) 2>/dev/null && exit 0; sleep 0.2; done
    echo "SQL Server stand-in did not start" >&2; cat sql.log >&2; exit 1 ;;
stop)
    stop ;;
*)
    echo "usage: $0 start|stop" >&2; exit 2 ;;
esac
