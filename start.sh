#!/bin/bash
# Builds the wizard and starts it. Headless: xvfb-run -a ./start.sh
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -v quiet -nologo
exec mono src/bin/Debug/net48/RecFind2K1Report.exe
