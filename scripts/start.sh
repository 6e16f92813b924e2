#!/usr/bin/env bash
# Starts one program: `bash scripts/start.sh GARLEVEL` or `bash scripts/start.sh VELROREN`.
# Builds it when needed, starts the database with its schema, writes the settings for the run folder run/ when missing,
# and runs it under Mono on the user's display (under Xvfb when there is none).
set -euo pipefail
cd "$(dirname "$0")/.."
case "${1:-}" in
  GARLEVEL) src=GARLEVEL ;;
  VELROREN) src=VELROREN ;;
  *) echo "usage: $0 GARLEVEL|VELROREN" >&2; exit 2 ;;
esac
bash scripts/install.sh
dotnet build -nologo -v q "$src/$1.vbproj"
bash scripts/db.sh
source scripts/env.sh
mkdir -p run/Temp
cd "$src/bin/Debug/net48"
if [ -n "${DISPLAY:-}" ]; then exec mono "$1.exe"; else exec xvfb-run -a mono "$1.exe"; fi
