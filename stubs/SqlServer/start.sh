#!/bin/bash
# SQL Server stand-in: starts MariaDB, loads src/Database/<db>.sql into absent databases, starts the TDS endpoint (127.0.0.1:51922, :51933,
# SQL Browser on UDP 1434, the user instance's named pipe). Writes /tmp/quabetec-ntlm/users, the Windows logon for Integrated Security
# (gss-ntlmssp reads it through NTLM_USER_FILE).
here=$(cd "$(dirname "$0")" && pwd); root=$(cd "$here/../.." && pwd)
# T-SQL names are case-insensitive (the program writes tblfacilities, alias A as a.): MariaDB must run with lower_case_table_names=1
cnf=/etc/mysql/mariadb.conf.d/90-sqlserver-standin.cnf
[ -f $cnf ] || printf '[mysqld]\nlower_case_table_names=1\n' > $cnf
mysqladmin ping >/dev/null 2>&1 && [ "$(mysql -Nse 'SELECT @@lower_case_table_names')" != 1 ] && { service mariadb stop >/dev/null 2>&1 || mysqladmin shutdown; }
if ! mysqladmin ping >/dev/null 2>&1; then
  service mariadb start >/dev/null 2>&1 || (mysqld_safe >/dev/null 2>&1 &)
  for i in $(seq 60); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
fi
for h in localhost 127.0.0.1; do
  mysql -e "CREATE USER IF NOT EXISTS 'tds'@'$h' IDENTIFIED BY 'tds'; GRANT ALL ON *.* TO 'tds'@'$h';"
done
load() { # database, file
  mysql -e "USE \`$1\`" 2>/dev/null && return 0
  mysql -e "CREATE DATABASE \`$1\`" && mysql "$1" < "$2" || { echo "loading $2 into $1 failed" >&2; mysql -e "DROP DATABASE \`$1\`"; }
}
[ -n "${RESET_DB:-}" ] && for f in "$root"/src/Database/*.sql; do # fresh databases (CI)
  n=$(basename "$f" .sql); mysql -e "DROP DATABASE IF EXISTS \`$n\`; DROP DATABASE IF EXISTS \`Local_$n\`; DROP DATABASE IF EXISTS \`mdf_$n\`"
done
for f in "$root"/src/Database/*.sql; do
  [ -e "$f" ] || continue
  n=$(basename "$f" .sql); load "$n" "$f"
  [ "$n" = DatastoreV1 ] && load Local_DatastoreV1 "$f"
  case $n in DatastoreV1|CTC2DataAnalysis) load mdf_$n "$f";; esac # the user instance's DataStore.mdf, CTC2DataAnalysis.mdf
done
mkdir -p /tmp/quabetec-ntlm && [ -f /tmp/quabetec-ntlm/users ] || echo "WORKGROUP:$(id -un):standin" > /tmp/quabetec-ntlm/users
[ -f "$here/bin/Debug/SqlServer.exe" ] || dotnet build "$here/SqlServer.vbproj" -nologo -v q >/dev/null
up() { (exec 3<>/dev/tcp/127.0.0.1/51922) 2>/dev/null; }
if ! up; then
  nohup mono "$here/bin/Debug/SqlServer.exe" >"${TMPDIR:-/tmp}/sqlserver-standin.log" 2>&1 &
  for i in $(seq 60); do up && break; sleep 1; done
fi
up
