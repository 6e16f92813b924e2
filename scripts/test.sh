#!/usr/bin/env bash
# Installs what is missing, builds everything, starts the database and runs all tests.
set -uo pipefail
cd "$(dirname "$0")/.."
bash scripts/install.sh || exit 1
bash scripts/build.sh || exit 1
bash scripts/db.sh || exit 1
bash scripts/run-tests.sh
