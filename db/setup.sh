#!/usr/bin/env bash
# Starts MariaDB on this machine if it isn't running, lets root@localhost in over TCP with the
# empty password that the forms' connection strings use, and loads the schema. Safe to run twice.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)

if ! mariadb-admin ping --silent >/dev/null 2>&1; then
    service mariadb start
fi
for _ in $(seq 30); do
    mariadb-admin ping --silent >/dev/null 2>&1 && break
    sleep 1
done

# Debian's MariaDB admits root only through the unix socket; keep that and add the empty password.
mariadb -e "ALTER USER root@localhost IDENTIFIED VIA unix_socket OR mysql_native_password USING PASSWORD('')"
mariadb < "$here/library.sql"
