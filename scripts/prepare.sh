#!/usr/bin/env bash
# Prepares this machine as the pawnshop's main system would: Debian's packages, PostgreSQL with
# the dorronor schema, the SFTP server, the settings under Prendario/keys and the cash box.
# Usage: scripts/prepare.sh DIR   (DIR is the working folder: cash box, ticket file, c:\db\caja.s3db)
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
mkdir -p "$1"
dir=$(cd "$1" && pwd)

pkgs="mono-complete xvfb xauth xdotool imagemagick postgresql openssh-server sqlite3"
if ! dpkg -s $pkgs >/dev/null 2>&1; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $pkgs >/dev/null
fi

# PostgreSQL on localhost: user postgres, password CHANGE_ME, database dorronor.
service postgresql start >/dev/null
su postgres -c "psql -q -c \"ALTER USER postgres PASSWORD 'CHANGE_ME'\""
su postgres -c "psql -tAc \"SELECT 1 FROM pg_database WHERE datname = 'dorronor'\"" | grep -q 1 ||
    su postgres -c "createdb dorronor"
su postgres -c "PGOPTIONS=--client-min-messages=warning psql -q -v ON_ERROR_STOP=1 -d dorronor" < "$top/src/schema/dorronor.sql"

# SFTP server on 127.0.0.1:22 with the account that Form1 uses.
id sftpuser >/dev/null 2>&1 || useradd -m -s /bin/bash sftpuser
echo 'sftpuser:CHANGE_ME' | chpasswd
mkdir -p /var/www/db_mov
chown sftpuser /var/www/db_mov
mkdir -p /run/sshd
ssh-keygen -A >/dev/null
pgrep -x sshd >/dev/null || /usr/sbin/sshd -o ListenAddress=127.0.0.1

# The settings, where Mono keeps GetSetting values; inicio stays as the program left it.
user=$(id -un | tr '[:lower:]' '[:upper:]')
keys="$HOME/.mono/registry/CurrentUser/software/vb and vba program settings/prendario/keys"
mkdir -p "$keys"
inicio=$(tr '\n' ' ' 2>/dev/null < "$keys/values.xml" | grep -o '<value name="inicio"[^>]*>[^<]*</value>' || true)
cat > "$keys/values.xml" <<XML
<values>
<value name="server" type="string">localhost</value>
<value name="password" type="string">CHANGE_ME</value>
<value name="web" type="string">127.0.0.1</value>
<value name="home" type="string">$dir</value>
<value name="user" type="string">$user</value>
<value name="User" type="string">$user</value>
<value name="sucursal" type="string">CENTRO</value>
<value name="procesa" type="string">$top/stubs/procesa/bin/Debug/net48/procesa.exe</value>
<value name="ticket" type="string">$dir/ticket.txt</value>
<value name="lock_tec" type="string">1</value>
$inicio
</values>
XML

# The cash box <home>/<USER>/caja.s3db, which Form1 uploads as c:\db\caja.s3db.
mkdir -p "$dir/$user"
sqlite3 "$dir/$user/caja.s3db" < "$top/src/schema/caja.sql"
ln -sfn "$dir/$user/caja.s3db" "$dir/c:\\db\\caja.s3db"
