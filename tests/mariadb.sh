#!/usr/bin/env bash
# Starts the local MariaDB the Mobile Extractor tests read (MySQL tab and ODBC DSN tab), on 127.0.0.1.
# Registers the MariaDB ODBC driver under the names the program builds into its connection strings
# ({MySQL ODBC 3.51 Driver}, {MySQL ODBC 5.1 Driver}) and its DSN smsblasttool7. Quick when already done.
set -u
export DEBIAN_FRONTEND=noninteractive
need=""
for p in mariadb-server odbc-mariadb unixodbc; do dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"; done
[ -z "$need" ] || { apt-get update -qq && apt-get install -y -qq $need >/dev/null; }

for d in "MySQL ODBC 3.51 Driver" "MySQL ODBC 5.1 Driver"; do
  grep -qF "[$d]" /etc/odbcinst.ini 2>/dev/null ||
    printf '[%s]\nDriver=libmaodbc.so\n\n' "$d" >> /etc/odbcinst.ini
done
grep -qF "[smsblasttool7]" /etc/odbc.ini 2>/dev/null ||
  printf '[smsblasttool7]\nDriver=MySQL ODBC 3.51 Driver\nSERVER=127.0.0.1\nDATABASE=smsextract\nUSER=smsuser\nPASSWORD=smspass\n\n' >> /etc/odbc.ini

if ! mariadb-admin ping >/dev/null 2>&1; then
  [ -d /var/lib/mysql/mysql ] || mariadb-install-db --user=mysql --datadir=/var/lib/mysql >/dev/null
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  setsid mariadbd --user=mysql --bind-address=127.0.0.1 >/tmp/mariadbd.log 2>&1 < /dev/null &
  for i in $(seq 1 60); do mariadb-admin ping >/dev/null 2>&1 && break; sleep 0.5; done
fi
mariadb -e "CREATE DATABASE IF NOT EXISTS smsextract;
CREATE USER IF NOT EXISTS 'smsuser'@'%' IDENTIFIED BY 'smspass';
GRANT ALL ON smsextract.* TO 'smsuser'@'%';
CREATE TABLE IF NOT EXISTS smsextract.contacts (name VARCHAR(50), mobile VARCHAR(20));
INSERT INTO smsextract.contacts SELECT * FROM (SELECT 'Ada Obi', '08031234567' UNION ALL
  SELECT 'Bola Ade', '08059876543' UNION ALL SELECT 'Chidi Eze', '07061112222') t
  WHERE NOT EXISTS (SELECT 1 FROM smsextract.contacts);" || { echo "mariadb setup failed"; exit 1; }
