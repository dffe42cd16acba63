#!/usr/bin/env bash
# Starts the site on http://127.0.0.1:8080/course_dravodor_dev/ : MariaDB with the database of
# db/schema.sql, the mail stand-in (stubs/mailserver, messages in .run/mail.log), mod-mono-server4
# and Apache. Process ids go to .run/*.pid for scripts/stop.sh. Run as root.
set -euo pipefail
ROOT=$(cd "$(dirname "$0")/.." && pwd)
RUN=$ROOT/.run
APP_PATH=/course_dravodor_dev
PORT=${PORT:-8080}
MAIL_PORT=2525
# The socket lies outside the checkout, so that Apache (www-data) reaches it wherever the checkout lies.
SOCK=/tmp/course_dravodor_dev-mod_mono.sock
mkdir -p "$RUN"
export MONO_IOMAP=all DOTNET_CLI_HOME=$RUN HOME=$RUN VBNC_LOG=$RUN/vbnc.log

dotnet build "$ROOT/src/App.vbproj" -nologo -v q

if ! mysqladmin ping >/dev/null 2>&1; then
  service mariadb start >/dev/null
  cat /run/mysqld/mysqld.pid > "$RUN/mariadb.pid"
fi
mysql < "$ROOT/db/schema.sql"

: > "$RUN/mail.log"
nohup "$ROOT/stubs/mailserver" $MAIL_PORT >> "$RUN/mail.log" 2>&1 &
echo $! > "$RUN/mail.pid"

rm -f "$SOCK"
# mod-mono-server4 ends when Web.config changes: it runs again at once, in its own process group.
PATH="$ROOT/stubs:$PATH" setsid bash -c "umask 0; while :; do mod-mono-server4 --filename '$SOCK' \
  --applications '$APP_PATH:$ROOT/src' --nonstop; sleep 1; done" > "$RUN/mono.log" 2>&1 &
echo $! > "$RUN/mono.pid"
for i in $(seq 1 100); do [ -S "$SOCK" ] && break; sleep 0.2; done
chmod 777 "$SOCK"


cat > "$RUN/apache.conf" <<CONF
ServerRoot /etc/apache2
ServerName 127.0.0.1
Listen 127.0.0.1:$PORT
PidFile $RUN/apache.pid
ErrorLog $RUN/apache-error.log
User www-data
Group www-data
LoadModule mpm_prefork_module /usr/lib/apache2/modules/mod_mpm_prefork.so
LoadModule authz_core_module /usr/lib/apache2/modules/mod_authz_core.so
LoadModule mime_module /usr/lib/apache2/modules/mod_mime.so
LoadModule mono_module /usr/lib/apache2/modules/mod_mono.so
TypesConfig /etc/mime.types
MonoRunXSP default False
MonoUnixSocket default $SOCK
<Location $APP_PATH>
  SetHandler mono
  Require all granted
</Location>
CONF
apache2 -f "$RUN/apache.conf" -k start
echo "Site: http://127.0.0.1:$PORT$APP_PATH/"
