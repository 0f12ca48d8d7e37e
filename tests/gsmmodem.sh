#!/usr/bin/env bash
# Starts the GSM modem stand-in (stubs/GsmModem, built into out/GsmModem.exe) for the modem tests:
# socat makes the pty pair /dev/ttyUSB0 (the port the program lists and opens) <-> /tmp/ttyGSM0-modem,
# and the stand-in answers on the modem end, recording in /tmp/gsmmodem. Builds nothing; idempotent.
set -u
cd "$(dirname "$0")/.."
dpkg -s socat >/dev/null 2>&1 || { apt-get update -qq && apt-get install -y -qq socat >/dev/null; }
if ! pgrep -f "pty,raw,echo=0,link=/dev/ttyUSB0" >/dev/null; then
  rm -f /dev/ttyUSB0 /tmp/ttyGSM0-modem; sleep 0.5   # a stand-in left from an ended socat has seen EOF and quit
  setsid socat pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link=/tmp/ttyGSM0-modem </dev/null >/tmp/socat-gsm.log 2>&1 &
  for i in $(seq 40); do [ -e /tmp/ttyGSM0-modem ] && break; sleep 0.25; done
fi
pgrep -f "GsmModem.exe /tmp/ttyGSM0-modem" >/dev/null ||
  setsid mono out/GsmModem.exe /tmp/ttyGSM0-modem /tmp/gsmmodem </dev/null >/tmp/gsmmodem.log 2>&1 &
sleep 1
pgrep -f "GsmModem.exe /tmp/ttyGSM0-modem" >/dev/null || { echo "GSM modem stand-in did not start" >&2; exit 1; }
