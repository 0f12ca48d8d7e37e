#!/usr/bin/env bash
# Builds both programs, the stand-ins and the tests into out/, starts what the tests need, runs the tests
# under Mono and Xvfb, and ends with "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
if ! dotnet build SMSBlast.slnx -nologo -v q > /tmp/build.log 2>&1; then
  grep -E "error" /tmp/build.log | sort -u | head -40; echo "0 passed, 1 failed"; exit 1
fi
bash tests/gsmmodem.sh
bash tests/mariadb.sh
bash tests/mailserver.sh
# The stand-in also answers on port 80 the host that Help -> Move Version fixes in the code.
grep -qE "^127\.0\.0\.1[[:space:]].*[[:space:]]www\.smsvendor\.example([[:space:]]|$)" /etc/hosts || echo "127.0.0.1 www.smsvendor.example" >> /etc/hosts
pkill -f "mono SmsWebService.exe"; rm -f out/SmsWebService.db
(cd out && nohup mono SmsWebService.exe 8089,80 > /tmp/smswebservice.log 2>&1 &)
cd out
export MONO_IOMAP=all
# Mono's file dialog reopens the folder it last showed; if an earlier run's folder is gone it starts in
# ~/Desktop, and where that is missing too it refuses every name the tests type. Start without that memory.
rm -f ~/.mono/mwf_config
xvfb-run -a mono xunit.console.exe SMSBlastTool80.Tests.dll -parallel none -noshadow -xml ../out/results.xml 2>&1 | tee /tmp/xunit.log | grep -vE "^\s*$"
total=$(grep -oE 'total="[0-9]+"' results.xml | head -1 | grep -oE '[0-9]+')
failed=$(grep -oE 'failed="[0-9]+"' results.xml | head -1 | grep -oE '[0-9]+')
errors=$(grep -oE 'errors="[0-9]+"' results.xml | head -1 | grep -oE '[0-9]+')
skipped=$(grep -oE 'skipped="[0-9]+"' results.xml | head -1 | grep -oE '[0-9]+')
total=${total:-0}; failed=$((${failed:-1} + ${errors:-0})); skipped=${skipped:-0}
passed=$((total - failed - skipped)); [ "$passed" -lt 0 ] && passed=0
echo "$passed passed, $failed failed"
[ "$failed" = "0" ] && [ "$total" != "0" ]
