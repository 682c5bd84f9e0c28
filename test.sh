#!/bin/bash
# Builds everything and runs the tests: the SQL Server stand-in (stubs/sqlserver) starts on
# 127.0.0.1:$OPD_TEST_PORT (default 14334, the port the tests' App.config names) with a new database
# from gp/src/Database/gp.sql and a new machine registry (so the trial gate starts afresh), then
# NUnit runs gp/tests under Xvfb; the SMS gateway stand-in (stubs/smsgateway) takes their messages
# on 127.0.0.1:$OPD_TEST_SMS_PORT (default 14380) and logs them to $OPD_SMS_LOG.
# Extra arguments go to nunit3-console (e.g. --where "class =~ Start").
# Ends with a line "N passed, N failed".
set -e
here=$(cd "$(dirname "$0")" && pwd)
port=${OPD_TEST_PORT:-14334}
smsport=${OPD_TEST_SMS_PORT:-14380}
work=$(mktemp -d /tmp/opd-test.XXXXXX)
dotnet build "$here/gp/tests/App.Tests.vbproj" -nologo -v:q
dotnet build "$here/AxACTIVEX3DX3Lib/example/Example.csproj" -nologo -v:q
dotnet build "$here/stubs/sqlserver/SqlServerStandIn.csproj" -c Release -o "$work/sqlserver" -nologo -v:q
out=$here/gp/tests/bin/Debug/net48
gcc -shared -fPIC -o "$out/libwininet.so" "$here/stubs/wininet/wininet.c"
sed -i "s/127\.0\.0\.1,[0-9]*/127.0.0.1,$port/g; s/127\.0\.0\.1:[0-9]*/127.0.0.1:$smsport/g" "$out/App.Tests.dll.config"

dotnet "$work/sqlserver/SqlServerStandIn.dll" --port "$port" --db "$work/gp.sqlite" \
  --init "$here/gp/src/Database/gp.sql" > "$work/sqlserver.log" 2>&1 &
server=$!
python3 "$here/stubs/smsgateway/smsgateway.py" --port "$smsport" --log "$work/sms.log" > "$work/smsgateway.log" 2>&1 &
sms=$!
trap 'kill $server $sms 2>/dev/null; true' EXIT
for i in $(seq 1 150); do grep -q "^listening" "$work/sqlserver.log" && break; sleep 0.2; done
grep -q "^listening" "$work/sqlserver.log" || { cat "$work/sqlserver.log"; exit 1; }

export MONO_IOMAP=all MONO_REGISTRY_PATH=$work/registry LANG=en_IN.UTF-8 OPD_SMS_LOG=$work/sms.log
set +e
cd "$out"
xvfb-run -a -s "-screen 0 1366x768x24" mono "$HOME/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
  App.Tests.dll --noresult --inprocess --workers=0 --labels=Before "$@" | tee "$work/nunit.txt"
rc=${PIPESTATUS[0]}
line=$(grep -E "Test Count:" "$work/nunit.txt" | tail -1)
passed=$(echo "$line" | sed -nE 's/.*Passed: ([0-9]+).*/\1/p')
failed=$(echo "$line" | sed -nE 's/.*Failed: ([0-9]+).*/\1/p')
echo "${passed:-0} passed, ${failed:-1} failed"
exit $rc
