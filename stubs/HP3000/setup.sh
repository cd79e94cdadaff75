#!/bin/bash
# setup.sh: prepares the stand-in HP3000 (stubs/HP3000) for unixODBC. Builds the driver
# hp3000odbc.c into bin/libhp3000odbc.so, creates the host database bin/hostdb/*.db from
# hostdb.sql (only when missing, or always with --fresh), and writes bin/odbcinst.ini, which
# registers the driver under the two names Profiler.ODBCConnection builds. Use it with
#   stubs/HP3000/setup.sh && export ODBCSYSINI=<repo>/stubs/HP3000/bin
# Needs gcc, unixodbc, libsqliteodbc and sqlite3 (Debian packages).
set -e
here="$(cd "$(dirname "$0")" && pwd)"
bin="$here/bin"
odbc=/usr/lib/$(gcc -print-multiarch)/odbc
mkdir -p "$bin/hostdb"
if [ ! -f "$bin/libhp3000odbc.so" ] || [ "$here/hp3000odbc.c" -nt "$bin/libhp3000odbc.so" ]; then
  gcc -shared -fPIC -O2 -o "$bin/libhp3000odbc.so" "$here/hp3000odbc.c" -ldl \
    -L"$odbc" -Wl,--no-as-needed -lsqlite3odbc -l:libodbcinst.so.2 -Wl,-rpath,"$odbc" \
    -DREAL_DRIVER="\"$odbc/libsqlite3odbc.so\""
fi
if [ "$1" = "--fresh" ] || [ ! -f "$bin/hostdb/AMS2.db" ]; then
  rm -f "$bin"/hostdb/*.db
  (cd "$bin/hostdb" && sqlite3 :memory: < "$here/hostdb.sql")
fi
for name in "ODBCLink/SE-32 Driver ODBC3" "HP3000 Data Access Driver"; do
  printf '[%s]\nDescription=HP3000 stand-in (stubs/HP3000) on SQLite\nDriver=%s\nSetup=%s\nFileUsage=1\n\n' \
    "$name" "$bin/libhp3000odbc.so" "$bin/libhp3000odbc.so"
done > "$bin/odbcinst.ini"
touch "$bin/odbc.ini"
