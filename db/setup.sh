#!/usr/bin/env bash
# Run as root: installs Mono and MariaDB, starts MariaDB, loads the northwind schema
# and lets root@localhost in over TCP with the empty password of the default connection string.
set -e
cd "$(dirname "$0")"
export DEBIAN_FRONTEND=noninteractive
apt-get update
apt-get install -y mono-devel mariadb-server
service mariadb start
mariadb < northwind.sql
mariadb -e "ALTER USER root@localhost IDENTIFIED VIA mysql_native_password USING PASSWORD('') OR unix_socket;"
