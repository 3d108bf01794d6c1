#!/usr/bin/env bash
# Starts the logger stand-in (not the real device): socat makes a pseudo-terminal pair, the
# program's end is linked as PROGRAM_PORT, so the program's own port list shows it, and
# LoggerStandIn.exe speaks the logger protocol on the other end.
# Usage: start-logger.sh [SERIAL_NUMBER] [PROGRAM_PORT]   (defaults: LG12345 /dev/ttyUSB0)
set -u
here=$(cd "$(dirname "$0")" && pwd)
serial=${1:-LG12345}
program_port=${2:-/dev/ttyUSB0}
logger_end=/tmp/logger-standin-$(basename "$program_port")
socat pty,raw,echo=0,link="$logger_end" pty,raw,echo=0,link="$program_port" &
socat_pid=$!
trap 'kill $socat_pid 2>/dev/null' EXIT
for _ in $(seq 50); do [ -e "$program_port" ] && [ -e "$logger_end" ] && break; sleep 0.1; done
[ -f "$here/bin/Debug/net48/LoggerStandIn.exe" ] || dotnet build "$here/LoggerStandIn.vbproj" >/dev/null
LD_PRELOAD="$here/bin/Debug/net48/libptysignals.so" mono "$here/bin/Debug/net48/LoggerStandIn.exe" "$serial" "$logger_end"
