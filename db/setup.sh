#!/usr/bin/env bash
# Makes sure a local MariaDB serves database barangaydatabase on 127.0.0.1:$PORT for user
# barangay/barangay, then loads db/schema.sql. Safe to run every time.
set -e

HERE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
SCHEMA="$HERE/schema.sql"
D="${BARANGAY_DB_DIR:-/var/tmp/barangaydb}"
SOCK="$D/sock"
PORT="${BARANGAY_DB_PORT:-3306}"

# mysqladmin ping exits 0 whenever a server answers, even if it refuses the login.
tcp_alive() {
    mysqladmin --no-defaults --protocol=tcp -h127.0.0.1 -P"$PORT" -ubarangay -pbarangay \
        --connect-timeout=5 ping >/dev/null 2>&1
}

barangay_login() {
    mysql --no-defaults --protocol=tcp -h127.0.0.1 -P"$PORT" -ubarangay -pbarangay \
        --connect-timeout=5 -e 'SELECT 1' >/dev/null 2>&1
}

own_server_alive() {
    [ -S "$SOCK" ] && mysqladmin --no-defaults -S "$SOCK" -uroot --connect-timeout=5 ping >/dev/null 2>&1
}

root_sql() {
    mysql --no-defaults -S "$SOCK" -uroot "$@"
}

setup_as_root() {
    root_sql <<'SQL'
CREATE DATABASE IF NOT EXISTS barangaydatabase CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
CREATE USER IF NOT EXISTS 'barangay'@'127.0.0.1' IDENTIFIED BY 'barangay';
CREATE USER IF NOT EXISTS 'barangay'@'localhost' IDENTIFIED BY 'barangay';
GRANT ALL PRIVILEGES ON barangaydatabase.* TO 'barangay'@'127.0.0.1';
GRANT ALL PRIVILEGES ON barangaydatabase.* TO 'barangay'@'localhost';
FLUSH PRIVILEGES;
SQL
    root_sql < "$SCHEMA"
}

# MySql.Data 6.9 reads SHOW COLLATION at connect and fails on the NULL ids that MariaDB 10.10+
# lists for its uca1400 collations; old_mode NO_NULL_COLLATION_IDS hides them.
warn_null_collation_ids() {
    local n
    n=$(mysql --no-defaults --protocol=tcp -h127.0.0.1 -P"$PORT" -ubarangay -pbarangay -N \
        -e "SELECT COUNT(*) FROM information_schema.COLLATIONS WHERE ID IS NULL" 2>/dev/null || echo 0)
    if [ "$n" != "0" ]; then
        echo "setup.sh: warning: this server lists $n collations with a NULL id, and MySql.Data 6.9" >&2
        echo "  cannot open a connection to it; start it with --old-mode=NO_NULL_COLLATION_IDS." >&2
    fi
}

if tcp_alive; then
    if barangay_login; then
        mysql --no-defaults --protocol=tcp -h127.0.0.1 -P"$PORT" -ubarangay -pbarangay < "$SCHEMA"
        warn_null_collation_ids
        echo "setup.sh: schema loaded on the MariaDB already running at 127.0.0.1:$PORT"
        exit 0
    fi
    if own_server_alive; then
        setup_as_root
        echo "setup.sh: user barangay and schema set up on the MariaDB in $D"
        exit 0
    fi
    echo "setup.sh: a database server already listens on 127.0.0.1:$PORT, but user 'barangay'" >&2
    echo "  (password 'barangay') cannot log in to it, and it is not the server kept in $D." >&2
    echo "  Stop that server, or create the user there and grant it barangaydatabase.*, then rerun." >&2
    exit 1
fi

if [ ! -d "$D/mysql" ]; then
    mkdir -p "$D"
    mysql_install_db --no-defaults --user=root --datadir="$D" \
        --auth-root-authentication-method=normal --lower-case-table-names=1 \
        --skip-test-db > "$D/install.log" 2>&1 || {
        echo "setup.sh: mysql_install_db failed; see $D/install.log" >&2
        tail -n 20 "$D/install.log" >&2
        exit 1
    }
fi

nohup mysqld --no-defaults --user=root --datadir="$D" --socket="$SOCK" --port="$PORT" \
    --bind-address=127.0.0.1 --pid-file="$D/pid" --lower-case-table-names=1 \
    --max-allowed-packet=64M --character-set-server=utf8mb4 \
    --collation-server=utf8mb4_general_ci --old-mode=UTF8_IS_UTF8MB3,NO_NULL_COLLATION_IDS \
    >> "$D/log" 2>&1 < /dev/null &
MYSQLD_PID=$!

for _ in $(seq 1 60); do
    if own_server_alive; then
        break
    fi
    if ! kill -0 "$MYSQLD_PID" 2>/dev/null; then
        echo "setup.sh: mysqld exited while starting; last lines of $D/log:" >&2
        tail -n 20 "$D/log" >&2
        exit 1
    fi
    sleep 1
done
if ! own_server_alive; then
    echo "setup.sh: mysqld did not answer on $SOCK within 60 s; see $D/log" >&2
    exit 1
fi

setup_as_root
echo "setup.sh: MariaDB started from $D (pid $MYSQLD_PID) and schema loaded"
