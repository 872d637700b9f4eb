#!/bin/bash
# Starts the stand-in of the shop website (as root, without systemd; running pieces are left as they are):
#   MariaDB on 127.0.0.1:3306, database magazzinoweb (magazzinoweb.sql), user magazzino/magazzino;
#   the SOAP service http://127.0.0.1:57478/MagazzinoWeb/magazzino.asmx (../MagazzinoWeb), served by
#   fastcgi-mono-server4 behind nginx (Debian's xsp4 4.2 does not start on Mono 6.8);
#   FTP on 127.0.0.1:21, user magazzino/magazzino, serving the site's folder with its maintenance page;
#   an SMTP sink on 127.0.0.1:25 keeping every mail received as a file in $DATI/posta/new.
# Debian packages: mariadb-server nginx mono-fastcgi-server4 python3-pyftpdlib python3-aiosmtpd
# (plus mono-complete and the .NET SDK that build the service).
set -e
QUI=$(cd "$(dirname "$0")" && pwd)
SERVIZIO=$(cd "$QUI/../MagazzinoWeb" && pwd)
DATI=${MAGAZZINOWEB_DATI:-/var/lib/magazzinoweb}
mkdir -p "$DATI/sito" "$DATI/posta/new" "$DATI/posta/cur" "$DATI/posta/tmp" "$DATI/log"
aperta() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
attendi() { for i in $(seq 90); do aperta "$1" && return 0; sleep 1; done; echo "porta $1 chiusa" >&2; return 1; }

# MariaDB: the code names its tables in mixed case, so names must not depend on case
if mysqladmin ping >/dev/null 2>&1 && [ "$(mysql -N -e 'SELECT @@lower_case_table_names')" != 1 ]; then
    mysqladmin shutdown
    sleep 2
fi
if ! mysqladmin ping >/dev/null 2>&1; then
    [ -d /var/lib/mysql/mysql ] || mariadb-install-db --user=mysql --datadir=/var/lib/mysql >"$DATI/log/mariadb-install.log"
    mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
    setsid -f mysqld_safe --user=mysql --lower-case-table-names=1 --bind-address=127.0.0.1 --port=3306 \
        >"$DATI/log/mariadb.log" 2>&1 </dev/null
    for i in $(seq 60); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
fi
mysql <<'SQL'
CREATE DATABASE IF NOT EXISTS magazzinoweb;
CREATE USER IF NOT EXISTS 'magazzino'@'localhost' IDENTIFIED BY 'magazzino';
CREATE USER IF NOT EXISTS 'magazzino'@'127.0.0.1' IDENTIFIED BY 'magazzino';
GRANT ALL ON magazzinoweb.* TO 'magazzino'@'localhost', 'magazzino'@'127.0.0.1';
SQL
mysql magazzinoweb <"$QUI/magazzinoweb.sql"

# SOAP service
dotnet build "$SERVIZIO/MagazzinoWeb.vbproj" -nologo -v q >"$DATI/log/build.log" || { cat "$DATI/log/build.log"; exit 1; }
aperta 57479 || (cd "$DATI" && setsid -f fastcgi-mono-server4 --applications=/MagazzinoWeb:"$SERVIZIO" \
    --socket=tcp:127.0.0.1:57479 >"$DATI/log/fastcgi.log" 2>&1 </dev/null)
aperta 57478 || nginx -p "$DATI/" -c "$QUI/nginx.conf" -e "$DATI/log/nginx.log"

# FTP: the page is app_offline1 while the site is up, app_offline while it is being updated
[ -e "$DATI/sito/app_offline" ] || [ -e "$DATI/sito/app_offline1" ] || cp "$QUI/app_offline1" "$DATI/sito/"
aperta 21 || setsid -f /usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 21 -u magazzino -P magazzino -w \
    -d "$DATI/sito" >"$DATI/log/ftp.log" 2>&1 </dev/null

# SMTP sink (maildir)
aperta 25 || setsid -f /usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:25 -c aiosmtpd.handlers.Mailbox "$DATI/posta" \
    >"$DATI/log/smtp.log" 2>&1 </dev/null

for p in 3306 57479 57478 21 25; do attendi $p; done
# the first request compiles the service: done here, not in the program's first (5 s) call
/usr/bin/python3 -c 'import urllib.request as u; u.urlopen("http://127.0.0.1:57478/MagazzinoWeb/magazzino.asmx?wsdl", timeout=120).read()'
echo "sito: mysql 127.0.0.1:3306/magazzinoweb, http://127.0.0.1:57478/MagazzinoWeb/magazzino.asmx, ftp://127.0.0.1, smtp 127.0.0.1:25 ($DATI)"
