#!/usr/bin/env bash
# Installs what is missing, starts MariaDB and CUPS (with the cups-pdf printer as default) and
# creates the database user of src/App.config. With "fresh", db/falcon.sql is loaded anew.
set -e
cd "$(dirname "$0")/.."
need=""
for p in mono-complete:/usr/bin/mono mariadb-server:/usr/sbin/mariadbd xvfb:/usr/bin/Xvfb cups:/usr/sbin/cupsd \
         cups-pdf:/usr/lib/cups/backend/cups-pdf imagemagick:/usr/bin/import xauth:/usr/bin/xauth; do
  [ -e "${p#*:}" ] || need="$need ${p%%:*}"
done
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need fonts-dejavu-core >/dev/null
fi
if ! mariadb-admin ping >/dev/null 2>&1; then
  service mariadb start >/dev/null || (mysqld_safe >/dev/null 2>&1 & sleep 5)
  for i in $(seq 1 30); do mariadb-admin ping >/dev/null 2>&1 && break; sleep 1; done
fi
if ! lpstat -r >/dev/null 2>&1 || lpstat -r | grep -q "not running"; then
  service cups start >/dev/null 2>&1 || cupsd
  for i in $(seq 1 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 1; done
fi
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
if [ "$1" = "fresh" ] || ! mariadb -e "USE falcon" >/dev/null 2>&1; then
  mariadb < db/falcon.sql
fi
mariadb -e "CREATE USER IF NOT EXISTS 'falcon'@'localhost' IDENTIFIED BY 'falcon';
 CREATE USER IF NOT EXISTS 'falcon'@'127.0.0.1' IDENTIFIED BY 'falcon';
 GRANT ALL ON falcon.* TO 'falcon'@'localhost'; GRANT ALL ON cbo_nss.* TO 'falcon'@'localhost';
 GRANT ALL ON falcon.* TO 'falcon'@'127.0.0.1'; GRANT ALL ON cbo_nss.* TO 'falcon'@'127.0.0.1';"
