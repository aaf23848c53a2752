#!/bin/bash
# Starts/stops the local services the program talks to: MariaDB (shop database), FTP, the shop's web server with
# phpbridge.php, the update server stand-in and an SMTP sink. Usage: scripts/services.sh start|stop
set -e
source "$(dirname "${BASH_SOURCE[0]}")/env.sh"
PY=/usr/bin/python3
WWW=$OSC_FTP_ROOT
HOSTS_LINE="127.0.0.1 $OSC_UPDATE_HOST # osc-services"

alive() { [ -f "$OSC_RUN_DIR/$1.pid" ] && kill -0 "$(cat "$OSC_RUN_DIR/$1.pid")" 2>/dev/null; }
wait_port() { for _ in $(seq 100); do (exec 3<>/dev/tcp/127.0.0.1/$1) 2>/dev/null && return; sleep 0.1; done; echo "port $1 not up" >&2; return 1; }
run() { # name port command...
  local name=$1 port=$2; shift 2
  alive "$name" || { setsid "$@" >"$OSC_RUN_DIR/$name.log" 2>&1 & echo $! >"$OSC_RUN_DIR/$name.pid"; }
  wait_port "$port"
}

start() {
  mkdir -p "$OSC_RUN_DIR"
  # The shop folder is served from a fresh copy, so that uploads and edits never touch the repository.
  rm -rf "$WWW"; cp -r "$OSC_ROOT/stubs/shop/www" "$WWW"
  mysqladmin ping >/dev/null 2>&1 || service mariadb start >/dev/null
  for _ in $(seq 50); do mysqladmin ping >/dev/null 2>&1 && break; sleep 0.2; done
  # The shop's own server mode: MySQL before 5.7 (the shop's and the program's era) ran non-strict, truncating
  # over-long or mistyped values with a warning where MariaDB's strict default rejects the whole statement.
  mysql -uroot <<SQL
SET GLOBAL sql_mode = 'NO_ENGINE_SUBSTITUTION';
DROP DATABASE IF EXISTS $OSC_DB_NAME;
CREATE DATABASE $OSC_DB_NAME CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS '$OSC_DB_USER'@'127.0.0.1' IDENTIFIED BY '$OSC_DB_PASS';
CREATE USER IF NOT EXISTS '$OSC_DB_USER'@'localhost' IDENTIFIED BY '$OSC_DB_PASS';
GRANT ALL ON $OSC_DB_NAME.* TO '$OSC_DB_USER'@'127.0.0.1';
GRANT ALL ON $OSC_DB_NAME.* TO '$OSC_DB_USER'@'localhost';
SQL
  mysql -uroot "$OSC_DB_NAME" <"$OSC_ROOT/stubs/shop/shop.sql"

  # The bridge as the program would upload it: its password line patched.
  sed "s/^.*If(\$acc ==.*\$/If(\$acc == '$OSC_BRIDGE_PASS')/" "$OSC_ROOT/oscEditor20/phpbridge.php" >"$WWW/catalog/phpbridge.php"
  cp "$OSC_ROOT/stubs/updates/version.txt" "$OSC_UPDATE_VERSION_FILE"
  grep -q "osc-services" /etc/hosts || echo "$HOSTS_LINE" >>/etc/hosts

  run ftp $OSC_FTP_PORT $PY -m pyftpdlib -i $OSC_FTP_HOST -p $OSC_FTP_PORT -u $OSC_FTP_USER -P $OSC_FTP_PASS -d "$WWW" -w -r 30000-30100
  run web $OSC_WEB_PORT php -S 127.0.0.1:$OSC_WEB_PORT -t "$WWW"
  run updates 80 php -S 127.0.0.1:80 -t "$OSC_ROOT/stubs/updates"
  run smtp $OSC_SMTP_PORT $PY -u -m aiosmtpd -n -l $OSC_SMTP_HOST:$OSC_SMTP_PORT
  echo "services up (env: source scripts/env.sh)"
}

stop() {
  for name in ftp web updates smtp; do
    alive "$name" && kill -- -"$(cat "$OSC_RUN_DIR/$name.pid")" 2>/dev/null || true
    rm -f "$OSC_RUN_DIR/$name.pid"
  done
  if grep -q "osc-services" /etc/hosts; then grep -v "osc-services" /etc/hosts >"$OSC_RUN_DIR/hosts"; cat "$OSC_RUN_DIR/hosts" >/etc/hosts; fi
  mysqladmin -uroot shutdown 2>/dev/null || true
  echo "services stopped"
}

case "$1" in start) start ;; stop) stop ;; *) echo "usage: $0 start|stop" >&2; exit 2 ;; esac
