#!/bin/sh
# Starts a throwaway PostgreSQL 15 on 127.0.0.1, port $PGPORT (54329 when unset), with the database
# fennoren made from src/Database/Fennoren.sql, runs the command given, then stops and removes it.
set -e
cd "$(dirname "$0")"
BIN=/usr/lib/postgresql/15/bin
PORT=${PGPORT:-54329}
DIR=$(mktemp -d)
chown postgres "$DIR"
su postgres -c "$BIN/initdb -D $DIR/data -A trust -U postgres" >/dev/null
su postgres -c "$BIN/pg_ctl -D $DIR/data -l $DIR/log -o '-h 127.0.0.1 -p $PORT -k $DIR' -w start" >/dev/null
trap 'su postgres -c "$BIN/pg_ctl -D $DIR/data -m fast stop" >/dev/null; rm -rf "$DIR"' EXIT
psql -h 127.0.0.1 -p "$PORT" -U postgres -q -c "CREATE DATABASE fennoren"
psql -h 127.0.0.1 -p "$PORT" -U postgres -d fennoren -q -v ON_ERROR_STOP=1 -f src/Database/Fennoren.sql
"$@"
