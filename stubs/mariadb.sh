#!/usr/bin/env bash
# Stand-in for the original SQL Server: starts a private MariaDB on 127.0.0.1:3306 when none is
# running (data under stubs/.mariadb, git-ignored), creates the user that example/App.config
# names and loads src/Schema.sql afresh. Needs Debian's mariadb-server.
set -e
cd "$(dirname "$0")"
dir=$PWD/.mariadb
admin="mariadb-admin --no-defaults -uroot --socket=$dir/mysqld.sock"
if ! $admin ping >/dev/null 2>&1; then
    if [ ! -d "$dir/mysql" ]; then
        mkdir -p "$dir"
        mariadb-install-db --no-defaults --user=root --datadir="$dir" --auth-root-authentication-method=socket >/dev/null
    fi
    mariadbd --no-defaults --user=root --datadir="$dir" --socket="$dir/mysqld.sock" --pid-file="$dir/mysqld.pid" \
        --port=3306 --bind-address=127.0.0.1 --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
        --log-error="$dir/error.log" >/dev/null 2>&1 &
    for i in $(seq 60); do $admin ping >/dev/null 2>&1 && break; sleep 1; done
fi
mariadb --no-defaults -uroot --socket="$dir/mysqld.sock" <<SQL
DROP USER IF EXISTS ''@'localhost', ''@'$(hostname)', 'renbevio'@'%', 'renbevio'@'localhost';
CREATE USER 'renbevio'@'%' IDENTIFIED VIA mysql_native_password USING PASSWORD('renbevio');
CREATE USER 'renbevio'@'localhost' IDENTIFIED VIA mysql_native_password USING PASSWORD('renbevio');
GRANT ALL ON *.* TO 'renbevio'@'%', 'renbevio'@'localhost';
SOURCE ../src/Schema.sql
SQL
echo "MariaDB ready on 127.0.0.1:3306"
