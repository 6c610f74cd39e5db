#!/usr/bin/env bash
# Brings up, on this machine, the two servers that RenreLia needs: MariaDB (standing in for the
# MySQL server) with src/schema.sql and the user that the settings name, and stubs/CronServer
# (standing in for the group's web server) on 127.0.0.1:8080, in the background.
set -euo pipefail
cd "$(dirname "$0")"
if ! command -v mysqld >/dev/null; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y mariadb-server
fi
if ! mysqladmin ping --silent 2>/dev/null; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  (mysqld_safe >/dev/null 2>&1 &)
  for i in $(seq 60); do mysqladmin ping --silent 2>/dev/null && break; sleep 1; done
fi
mysql < src/schema.sql
mysql -e "CREATE USER IF NOT EXISTS 'YOUR_DB_USER'@'%' IDENTIFIED BY 'YOUR_DB_PASSWORD';
  GRANT ALL ON cynonix_twitch.* TO 'YOUR_DB_USER'@'%'; GRANT ALL ON example_twitch.* TO 'YOUR_DB_USER'@'%';"
if ! (exec 3<>/dev/tcp/127.0.0.1/8080) 2>/dev/null; then
  dotnet build stubs/CronServer -v q -nologo
  nohup mono stubs/CronServer/bin/Debug/net48/CronServer.exe > stubs/CronServer/bin/cronserver.log 2>&1 &
  for i in $(seq 30); do (exec 3<>/dev/tcp/127.0.0.1/8080) 2>/dev/null && break; sleep 1; done
fi
