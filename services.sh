#!/usr/bin/env bash
# Starts, in the background, the servers the program reaches through its settings and its
# parametres rows: the SQL Server replacement (stubs/SqlServer) on 127.0.0.1:1433, a real FTP
# server (pyftpdlib) on 127.0.0.1:21 and a real SMTP sink (aiosmtpd, one file per mail) on
# 127.0.0.1:25, with the folders of the seed parameters under /tmp/pointage.
# Usage: services.sh DATABASE_FILE   (a missing file is created from db/pointage.sql)
set -eu
here=$(cd "$(dirname "$0")" && pwd)
db=${1:-/tmp/pointage/pointage.db}
mkdir -p /tmp/pointage/import /tmp/pointage/export /tmp/pointage/mail/new /tmp/pointage/mail/cur /tmp/pointage/mail/tmp \
         /tmp/pointage/ftp/descente /tmp/pointage/ftp/descente_back /tmp/pointage/ftp/remonte /tmp/pointage/ftp/test
[ -f /tmp/pointage/ftp/test/test.txt ] || echo "test ftp" > /tmp/pointage/ftp/test/test.txt

wait_port() { for _ in $(seq 1 100); do (exec 3<>/dev/tcp/127.0.0.1/$1) 2>/dev/null && return 0; sleep 0.2; done; echo "port $1 not listening" >&2; return 1; }

dotnet "$here/stubs/SqlServer/bin/Release/net10.0/SqlServer.dll" "$db" 1433 > /tmp/pointage/sqlserver.log 2>&1 &
/usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 21 -w -u pointage -P pointage -d /tmp/pointage/ftp > /tmp/pointage/ftp.log 2>&1 &
/usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:25 -c aiosmtpd.handlers.Mailbox /tmp/pointage/mail > /tmp/pointage/smtp.log 2>&1 &
echo "$(jobs -p)" > /tmp/pointage/services.pids
wait_port 1433 && wait_port 21 && wait_port 25
