#!/bin/bash
# Starts the MariaDB server that stands in for Oracle XE (the alias XE in App.config): port 1521,
# database egrh, user egrh/egrh, sql_mode ORACLE. Run as root; safe to run again.
set -e
ROOT=$(cd "$(dirname "$0")/.." && pwd)
BASE=/var/lib/egrh-xe
SOCK=$BASE/mysqld.sock
SQL="mariadb --no-defaults --default-character-set=utf8mb4 --socket=$SOCK -uroot"

if ! command -v mariadbd >/dev/null && [ ! -x /usr/sbin/mariadbd ]; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y mariadb-server
fi
export PATH=$PATH:/usr/sbin

if [ ! -d $BASE/data/mysql ]; then
  mkdir -p $BASE/data
  mariadb-install-db --no-defaults --user=root --datadir=$BASE/data --lower-case-table-names=1 >$BASE/install.log 2>&1
fi

if ! mariadb-admin --no-defaults --socket=$SOCK -uroot ping >/dev/null 2>&1; then
  setsid mariadbd --no-defaults --user=root --lower-case-table-names=1 --sql-mode=ORACLE \
    --character-set-server=utf8mb4 --port=1521 --bind-address=127.0.0.1 --datadir=$BASE/data \
    --socket=$SOCK --pid-file=$BASE/mariadbd.pid --log-error=$BASE/mariadbd.log </dev/null >/dev/null 2>&1 &
  for i in $(seq 60); do
    mariadb-admin --no-defaults --socket=$SOCK -uroot ping >/dev/null 2>&1 && break
    sleep 0.5
  done
fi
mariadb-admin --no-defaults --socket=$SOCK -uroot ping >/dev/null

$SQL <<'SQL'
create database if not exists egrh character set utf8mb4 collate utf8mb4_bin;
create user if not exists 'egrh'@'%' identified by 'egrh';
create user if not exists 'egrh'@'localhost' identified by 'egrh';
grant all on egrh.* to 'egrh'@'%';
grant all on egrh.* to 'egrh'@'localhost';
set sql_mode='';
create function if not exists egrh.to_date(d datetime) returns date deterministic return cast(d as date);
SQL

if [ "$($SQL -N -e "select count(*) from information_schema.tables where table_schema='egrh' and table_name='employe'")" = 0 ]; then
  $SQL egrh < "$ROOT/db/schema.sql"
  sed "s|@PHOTO@|$ROOT/db/photo.png|" "$ROOT/db/seed.sql" | $SQL egrh
fi
# Rows using the shipped placeholder photo follow this checkout (the data dir outlives a work tree).
$SQL egrh -e "update employe set photo='$ROOT/db/photo.png' where photo like '%/db/photo.png'"
echo "stand-in for XE ready on 127.0.0.1:1521 (database egrh)"
