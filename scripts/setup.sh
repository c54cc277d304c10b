# Sourced by test.sh and start.sh: installs what is missing from Debian's packages, starts MariaDB
# with the schema loaded and a display if there is none, and builds everything.
set -euo pipefail
cd "$(dirname "${BASH_SOURCE[0]}")/.."

need=""
command -v mono >/dev/null || need="$need mono-complete"
command -v mysqld >/dev/null || need="$need mariadb-server"
command -v Xvfb >/dev/null || need="$need xvfb"
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi

if ! mysqladmin -uroot -h127.0.0.1 ping >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  (mysqld_safe --user=mysql >/dev/null 2>&1 &)
  for _ in $(seq 60); do mysqladmin -uroot ping >/dev/null 2>&1 && break; sleep 1; done
  mysql -uroot -e "ALTER USER root@localhost IDENTIFIED VIA mysql_native_password USING PASSWORD('')"
fi
mysql -uroot -h127.0.0.1 < 004_BrilaRo/database/phinmaui_eportfolio.sql

if [ -z "${DISPLAY:-}" ]; then
  (Xvfb :99 -screen 0 1366x768x24 >/dev/null 2>&1 &)
  export DISPLAY=:99
  sleep 2
fi
export MONO_IOMAP=all

dotnet build BrilaRo.slnx -nologo -v quiet
