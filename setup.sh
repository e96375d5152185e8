#!/usr/bin/env bash
# Installs what the build, the tests and the start need, starts MariaDB and loads the schema
# and the stub price rows. Running it again does no harm.
set -euo pipefail
cd "$(dirname "$0")"
need=()
for package in mono-devel mariadb-server xvfb xauth; do
  dpkg -s "$package" >/dev/null 2>&1 || need+=("$package")
done
if [ ${#need[@]} -gt 0 ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y "${need[@]}"
fi
if ! mysqladmin ping >/dev/null 2>&1; then
  service mariadb start
fi
mariadb < src/goldpricesql.sql
mariadb < stubs/goldprice-feed.sql
