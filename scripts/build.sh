#!/usr/bin/env bash
# Builds the stand-ins, both programs and their test projects.
set -euo pipefail
cd "$(dirname "$0")/.."
for p in tests/GARLEVEL.Tests/GARLEVEL.Tests.vbproj tests/VELROREN.Tests/VELROREN.Tests.vbproj; do
  dotnet build -nologo -v q "$p"
done
