#!/usr/bin/env bash
# Builds HRNotifier with its tests and runs them under Mono on a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
xvfb-run -a dotnet test tests
