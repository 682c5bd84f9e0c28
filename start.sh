#!/bin/bash
# Starts OPD+: builds what is not built yet, starts the stand-ins from stubs/ (the SQL Server
# stand-in with the schema, the SMS gateway, the mail server) on 127.0.0.1, then the program under
# Mono, on the current display or under xvfb-run where there is none.
# The database lives in data/gp.sqlite (OPD_DATA overrides the folder); it is made from
# gp/src/Database/gp.sql on the first start.
set -e
here=$(cd "$(dirname "$0")" && pwd)
data=${OPD_DATA:-$here/data}
mkdir -p "$data"
app=$here/gp/src/bin/Debug/net48
sql=$here/stubs/sqlserver/bin/out
[ -f "$app/gp.exe" ] || dotnet build "$here/gp/src/App.vbproj" -nologo -v:q
[ -f "$sql/SqlServerStandIn.dll" ] || dotnet build "$here/stubs/sqlserver/SqlServerStandIn.csproj" -c Release -o "$sql" -nologo -v:q
[ -f "$app/libwininet.so" ] || gcc -shared -fPIC -o "$app/libwininet.so" "$here/stubs/wininet/wininet.c"

listening() { (exec 3<>/dev/tcp/127.0.0.1/$1) 2>/dev/null; }
if ! listening 14333; then
  dotnet "$sql/SqlServerStandIn.dll" --port 14333 --db "$data/gp.sqlite" \
    --init "$here/gp/src/Database/gp.sql" > "$data/sqlserver.log" 2>&1 &
  for i in $(seq 1 100); do listening 14333 && break; sleep 0.2; done
fi
listening 14380 || { python3 "$here/stubs/smsgateway/smsgateway.py" --port 14380 --log "$data/sms.log" > /dev/null 2>&1 & }
listening 2525 || { python3 "$here/stubs/smtpserver/smtpserver.py" --port 2525 --log "$data/mail.log" > /dev/null 2>&1 & }

cd "$app"
export MONO_IOMAP=all
# The program reads and writes dates day-first (dd-MM-yyyy), as on the clinic machines it was made for.
export LANG=${OPD_LANG:-en_IN.UTF-8}
if [ -n "$DISPLAY" ]; then exec mono gp.exe; else exec xvfb-run -a mono gp.exe; fi
