#!/usr/bin/env bash
# Builds HRNotifier and starts it on this display, or under Xvfb where there is none.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -nologo -v q
exe=src/bin/Debug/net48/HRNotifier.exe
if [ -n "${DISPLAY:-}" ]; then mono "$exe"; else xvfb-run -a mono "$exe"; fi
