#!/usr/bin/env bash
# Builds HRNotifier with its tests and runs them under Mono on a virtual display, with the
# stand-ins they send and print to.
set -euo pipefail
cd "$(dirname "$0")"
. stubs/stand-ins.sh
export SMTP_STANDIN_PASSWORD=test-$RANDOM SMTP_STANDIN_FOLDER=$(mktemp -d)/mail
start_smtp "$SMTP_STANDIN_PASSWORD" "$SMTP_STANDIN_FOLDER"
start_printer
xvfb-run -a -s "-screen 0 1024x768x24" dotnet test tests
