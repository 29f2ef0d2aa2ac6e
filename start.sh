#!/usr/bin/env bash
# Starts the program against the stand-ins: the SQL server stand-in, and an SMTP stand-in that
# prints each mail it receives. Both end when the program exits.
set -e
cd "$(dirname "$0")"
bash stubs/setup.sh
dotnet build src -v q -nologo
dotnet build stubs/SqlServerStandIn -v q -nologo
mono stubs/SqlServerStandIn/bin/Debug/net48/SqlServerStandIn.exe &
sql=$!
/usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:25 &
smtp=$!
trap 'kill $sql $smtp' EXIT
if [ -n "${DISPLAY:-}" ]; then
  mono src/bin/Debug/net48/QuanoRioPrimary.exe
else
  xvfb-run -a mono src/bin/Debug/net48/QuanoRioPrimary.exe
fi
