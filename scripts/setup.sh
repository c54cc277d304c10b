# Sourced by test.sh and start.sh: installs what is missing from Debian's packages, starts MariaDB
# with the schema loaded and a display if there is none, and builds everything.
set -euo pipefail
cd "$(dirname "${BASH_SOURCE[0]}")/.."

need=""
command -v mono >/dev/null || need="$need mono-complete"
command -v mysqld >/dev/null || need="$need mariadb-server"
command -v Xvfb >/dev/null || need="$need xvfb"
/usr/bin/python3 -c 'import aiosmtpd' 2>/dev/null || need="$need python3-aiosmtpd"
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi

if ! mysqladmin -uroot -h127.0.0.1 ping >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  (mysqld_safe --user=mysql >/dev/null 2>&1 &)
  for _ in $(seq 60); do mysql -uroot -e 'SELECT 1' >/dev/null 2>&1 && break; sleep 1; done
  mysql -uroot -e "ALTER USER root@localhost IDENTIFIED VIA mysql_native_password USING PASSWORD('')"
fi
mysql -uroot -h127.0.0.1 < database/phinmaui_eportfolio.sql

# The SMTP stand-in on this machine, with a certificate for localhost that Mono trusts; accounts
# LOGIN:PASSWORD beside student@example.com:mailpass come from SMTP_ACCOUNTS.
cert=/usr/local/share/ca-certificates/brilaro-smtp.crt key=/etc/ssl/private/brilaro-smtp.key
if [ ! -f "$cert" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=localhost \
    -addext subjectAltName=DNS:localhost -keyout "$key" -out "$cert" 2>/dev/null
  update-ca-certificates >/dev/null 2>&1
  cert-sync /etc/ssl/certs/ca-certificates.crt >/dev/null
fi
if ! (exec 3<>/dev/tcp/127.0.0.1/587) 2>/dev/null; then
  (/usr/bin/python3 stubs/smtp_stub.py --cert "$cert" --key "$key" --maildir /tmp/brilaro-mail \
    student@example.com:mailpass ${SMTP_ACCOUNTS:-} >/tmp/brilaro-smtp.log 2>&1 &)
  for _ in $(seq 30); do (exec 3<>/dev/tcp/127.0.0.1/587) 2>/dev/null && break; sleep 0.5; done
fi

if [ -z "${DISPLAY:-}" ]; then
  if ! pgrep -f "Xvfb :99" >/dev/null; then
    rm -f /tmp/.X99-lock /tmp/.X11-unix/X99
    (Xvfb :99 -screen 0 1920x1080x24 >/dev/null 2>&1 &)
    sleep 2
  fi
  export DISPLAY=:99
fi
export MONO_IOMAP=all

dotnet build BrilaRo.slnx -nologo -v quiet
