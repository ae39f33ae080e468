#!/usr/bin/env bash
# Starts, in the background, the local stand-ins the program talks to: the SQL Server stand-in
# (stubs/SqlServer, port 14330), an SMTP server (Debian's aiosmtpd, port 2525, mails kept as a
# Maildir in /tmp/renlefen/mail) and an FTP server (Debian's pyftpdlib, port 2121, root
# /tmp/renlefen/ftp). It creates the folders that src/App.config names. Run it after the build.
# The SQL Server stand-in it starts leaves its process id in /tmp/renlefen/sqlserver.pid.
cd "$(dirname "$0")/.."
D=/tmp/renlefen
mkdir -p $D/EDIFACT-Files $D/EDIFACT-Backup $D/RENMEZAClaims $D/RENMEZABackup $D/RENMEZAIncoming/Backup \
  $D/BHF/Backup $D/ProvLetters $D/Log $D/Templates $D/SwitchAttachments $D/mail/tmp $D/mail/new $D/mail/cur $D/ftp/switch $D/ftp/bhf $D/ftp/claims $D/sqldata
up() { (exec 3<>/dev/tcp/127.0.0.1/$1) 2>/dev/null; }
up 14330 || { nohup mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe 14330 $D/sqldata src/Database > $D/sqlserver.log 2>&1 & echo $! > $D/sqlserver.pid; }
up 2525 || nohup /usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2525 -c aiosmtpd.handlers.Mailbox $D/mail > $D/smtp.log 2>&1 &
up 2121 || nohup /usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 2121 -u renlefen -P renlefen -d $D/ftp -w > $D/ftp.log 2>&1 &
for p in 14330 2525 2121; do
  for i in $(seq 1 100); do up $p && break; sleep 0.2; done
  up $p || { echo "service on port $p did not start (see $D/*.log)"; exit 1; }
done
