#!/usr/bin/env bash
# Sets up and starts the stand-ins of the hosts that lornevo needs (see README): a local MIT
# Kerberos KDC in place of the Windows domain (Integrated Security=True), and the SQL Server
# stand-in on 127.0.0.1:${LORNEVO_SQL_PORT:-1433}, whose database is created from
# 002_lornevo/database/facturasc.sql when its file is absent. Idempotent.
# Source it (. stubs/start.sh) so that the Kerberos variables reach the program.
stubs_dir="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
work="${LORNEVO_STUBS_WORK:-/tmp/lornevo-stubs}"
realm=LORNEVO.LOCAL
kdc_port="${LORNEVO_KDC_PORT:-60088}"
sql_port="${LORNEVO_SQL_PORT:-1433}"
mkdir -p "$work"
export KRB5_CONFIG="$work/krb5.conf" KRB5_KDC_PROFILE="$work/kdc.conf" KRB5CCNAME="FILE:$work/ccache"

cat > "$KRB5_CONFIG" <<CONF
[libdefaults]
  default_realm = $realm
  dns_lookup_realm = false
  dns_lookup_kdc = false
  rdns = false
  dns_canonicalize_hostname = false
[realms]
  $realm = {
    kdc = 127.0.0.1:$kdc_port
  }
[domain_realm]
  localhost = $realm
CONF
cat > "$KRB5_KDC_PROFILE" <<CONF
[kdcdefaults]
  kdc_ports = $kdc_port
  kdc_tcp_ports = $kdc_port
[realms]
  $realm = {
    database_name = $work/principal
    key_stash_file = $work/stash
    acl_file = $work/kadm5.acl
  }
CONF
if [ ! -f "$work/principal" ]; then
  kdb5_util create -s -r "$realm" -P lornevo-master >/dev/null
  kadmin.local -r "$realm" -q "addprinc -pw lornevo-user $(whoami)" >/dev/null
  kadmin.local -r "$realm" -q "addprinc -randkey MSSQLSvc/localhost" >/dev/null
fi
if ! pgrep -f "krb5kdc -n -r $realm" >/dev/null; then
  krb5kdc -n -r "$realm" >"$work/kdc.log" 2>&1 &
  sleep 1
fi
echo lornevo-user | kinit "$(whoami)" >/dev/null

if ! (exec 3<>"/dev/tcp/127.0.0.1/$sql_port") 2>/dev/null; then
  schema="$stubs_dir/../002_lornevo/database/facturasc.sql"
  [ "$schema" -nt "$work/facturasc.db" ] && rm -f "$work/facturasc.db"
  dotnet build "$stubs_dir/SqlServer/SqlServer.csproj" -nologo -v q -o "$work/sqlserver" >/dev/null
  nohup dotnet "$work/sqlserver/SqlServerStandIn.dll" "$schema" "$work/facturasc.db" "$sql_port" >"$work/sqlserver.log" 2>&1 &
  for _ in $(seq 50); do
    (exec 3<>"/dev/tcp/127.0.0.1/$sql_port") 2>/dev/null && break
    sleep 0.2
  done
fi
