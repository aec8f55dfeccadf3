#!/usr/bin/env bash
# Sets up this machine's hosts for the program and its tests: Debian packages, the es_ES locale,
# MariaDB with database tpvman loaded from 002_ClassDatos/sql/tpvman.sql, and the CUPS queue TPV
# (cups-pdf: what is printed there comes out as a PDF under ~/PDF). Safe to run again.
# With --fresh the database is dropped first (the test command does this).
set -e
cd "$(dirname "$0")/.."
pkgs="mono-complete xvfb xauth mariadb-server cups printer-driver-cups-pdf poppler-utils locales"
missing=$(for p in $pkgs; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing >/dev/null
fi
if ! locale -a 2>/dev/null | grep -qi '^es_ES.utf8$'; then
  sed -i 's/^# *es_ES.UTF-8 UTF-8/es_ES.UTF-8 UTF-8/' /etc/locale.gen && locale-gen >/dev/null
fi
# MariaDB: table names in mixed case, root over TCP with no password.
if [ ! -f /etc/mysql/mariadb.conf.d/99-tpvman.cnf ]; then
  printf '[mysqld]\nlower_case_table_names=1\nsql_mode=\n' > /etc/mysql/mariadb.conf.d/99-tpvman.cnf
  service mariadb stop >/dev/null 2>&1 || true
fi
mysqladmin ping >/dev/null 2>&1 || service mariadb start >/dev/null
for i in $(seq 30); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
mysql -uroot -e "ALTER USER 'root'@'localhost' IDENTIFIED BY ''" 2>/dev/null || true
if [ "$1" = "--fresh" ]; then mysql -uroot -e "DROP DATABASE IF EXISTS tpvman"; fi
mysql -uroot < 002_ClassDatos/sql/tpvman.sql
# The printer queue named in configuracion.Impresora.
# (lpstat -r exits 0 also when the scheduler is down: read what it says.)
up() { lpstat -r 2>/dev/null | grep -q 'is running'; }
up || { service cups start >/dev/null 2>&1 || cupsd; }
for i in $(seq 30); do up && break; sleep 1; done
lpstat -p TPV >/dev/null 2>&1 || lpadmin -p TPV -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null \
  || lpadmin -p TPV -E -v cups-pdf:/ -m raw
