#!/usr/bin/env bash
# Starts MariaDB on 127.0.0.1:3306 (installing it first if missing), creates the database
# colorbank and its user colorbank (password colorbank), and loads db/schema.sql.
set -euo pipefail
cd "$(dirname "$0")"
if ! command -v mariadbd >/dev/null; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y mariadb-server
fi
if ! mysqladmin ping --silent >/dev/null 2>&1; then
  service mariadb start
fi
mysql -uroot <<'SQL'
CREATE DATABASE IF NOT EXISTS colorbank;
CREATE USER IF NOT EXISTS 'colorbank'@'localhost' IDENTIFIED BY 'colorbank';
CREATE USER IF NOT EXISTS 'colorbank'@'127.0.0.1' IDENTIFIED BY 'colorbank';
GRANT ALL ON colorbank.* TO 'colorbank'@'localhost';
GRANT ALL ON colorbank.* TO 'colorbank'@'127.0.0.1';
SQL
mysql -uroot colorbank < schema.sql
