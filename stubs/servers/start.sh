#!/usr/bin/env bash
# Starts, on loopback, what the program's online jobs reach (for runs and tests; root): hosts lines for the names the code
# uses, MariaDB on 127.0.0.1:3307 (user rt/rtpw, database kassenbuch), OpenSSH sftp on 127.0.0.1:2222 (user sicherung /
# password sicherung), a test CA trusted by the system and Mono, and StubServers.exe on ports 80/443 (messages in $run/sms).
# "start.sh stop" ends them.
set -eu
here=$(cd "$(dirname "$0")" && pwd)
run=${STUB_RUN:-/tmp/raltetor-stubs}
if [ "${1:-}" = stop ]; then
  for p in stubservers sshd mysql; do [ -f "$run/$p.pid" ] && kill "$(cat "$run/$p.pid")" 2>/dev/null; rm -f "$run/$p.pid"; done
  exit 0
fi
mkdir -p "$run/sms" /run/sshd
for h in securestore.example securestore.datenhafen.example www.sms-standard.de www.termin-service.example kassenbuch.example; do
  grep -qE "[[:space:]]$h([[:space:]]|\$)" /etc/hosts || echo "127.0.0.1 $h" >> /etc/hosts
done

if ! mariadb-admin -S "$run/mysql.sock" -uroot ping >/dev/null 2>&1; then
  [ -d "$run/mysql" ] || mariadb-install-db --user=root --datadir="$run/mysql" --auth-root-authentication-method=normal >/dev/null
  setsid mariadbd --user=root --datadir="$run/mysql" --port=3307 --bind-address=127.0.0.1 --socket="$run/mysql.sock" \
    --pid-file="$run/mysql.pid" --log-error="$run/mysql.err" >/dev/null 2>&1 < /dev/null &
  for i in $(seq 60); do mariadb-admin -S "$run/mysql.sock" -uroot ping >/dev/null 2>&1 && break; sleep 1; done
fi
mariadb -S "$run/mysql.sock" -uroot -e "CREATE DATABASE IF NOT EXISTS kassenbuch; $(for u in localhost 127.0.0.1 %; do
  echo "CREATE USER IF NOT EXISTS 'rt'@'$u' IDENTIFIED BY 'rtpw'; GRANT ALL ON *.* TO 'rt'@'$u';"; done)"
mariadb -S "$run/mysql.sock" -uroot kassenbuch < "$here/kassenbuch.sql"

id sicherung >/dev/null 2>&1 || useradd -m sicherung
echo 'sicherung:sicherung' | chpasswd
if [ ! -f "$run/sshd_config" ]; then
  ssh-keygen -q -t ed25519 -N "" -f "$run/ssh_host_ed25519"
  printf '%s\n' "Port 2222" "ListenAddress 127.0.0.1" "HostKey $run/ssh_host_ed25519" "PidFile $run/sshd.pid" \
    "PasswordAuthentication yes" "KbdInteractiveAuthentication yes" "UsePAM no" "Subsystem sftp internal-sftp" > "$run/sshd_config"
fi
[ -f "$run/sshd.pid" ] && kill -0 "$(cat "$run/sshd.pid")" 2>/dev/null || /usr/sbin/sshd -f "$run/sshd_config" -E "$run/sshd.log"

if [ ! -f "$run/srv.pfx" ]; then
  cd "$run"
  openssl req -x509 -newkey rsa:2048 -nodes -days 365 -subj "/CN=RalteTor Stub CA" -keyout ca.key -out ca.crt \
    -addext "basicConstraints=critical,CA:TRUE" -addext "keyUsage=critical,keyCertSign,cRLSign" 2>/dev/null
  openssl req -newkey rsa:2048 -nodes -subj "/CN=www.sms-standard.de" -keyout srv.key -out srv.csr 2>/dev/null
  printf "subjectAltName=DNS:www.sms-standard.de,DNS:www.termin-service.example,DNS:kassenbuch.example\nextendedKeyUsage=serverAuth\n" > ext.cnf
  openssl x509 -req -in srv.csr -CA ca.crt -CAkey ca.key -CAcreateserial -days 365 -extfile ext.cnf -out srv.crt 2>/dev/null
  openssl pkcs12 -export -legacy -inkey srv.key -in srv.crt -out srv.pfx -passout pass:
  cp ca.crt /usr/local/share/ca-certificates/raltetor-stub-ca.crt
  update-ca-certificates >/dev/null 2>&1
  cert-sync --quiet /etc/ssl/certs/ca-certificates.crt >/dev/null
  cd - >/dev/null
fi

if ! { [ -f "$run/stubservers.pid" ] && kill -0 "$(cat "$run/stubservers.pid")" 2>/dev/null; }; then
  dotnet build "$here/StubServers.vbproj" -nologo -v q -o "$run/bin" >/dev/null
  setsid mono "$run/bin/StubServers.exe" "Server=127.0.0.1;Port=3307;Uid=rt;Pwd=rtpw;Database=kassenbuch;SslMode=None" \
    "$run/sms" 80 443 "$run/srv.pfx" > "$run/stubservers.log" 2>&1 < /dev/null &
  echo $! > "$run/stubservers.pid"
  for i in $(seq 30); do grep -q bereit "$run/stubservers.log" && break; sleep 1; done
fi
