#!/usr/bin/env bash
# Builds HRNotifier, starts the stand-ins it sends and prints to, and starts it on this display,
# or under Xvfb where there is none.
set -euo pipefail
cd "$(dirname "$0")"
. stubs/stand-ins.sh
dotnet build src -nologo -v q
exe=src/bin/Debug/net48/HRNotifier.exe
sed -i 's|<value>smtp.office365.com</value>|<value>localhost</value>|' "$exe.config"
start_smtp hrnotifier "$HOME/HRNotifier-mail"
start_printer
echo "Sending through the SMTP stand-in: type the password hrnotifier; messages land in ~/HRNotifier-mail"
if [ -n "${DISPLAY:-}" ]; then mono "$exe"; else xvfb-run -a -s "-screen 0 1024x768x24" mono "$exe"; fi
