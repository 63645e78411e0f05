#!/usr/bin/env bash
# Installs what is needed, builds everything and runs the tests; the last line is "N passed, N failed".
set -e
cd "$(dirname "$0")/.."
bash scripts/install.sh
dotnet build CU2026.slnx -nologo -v q
bash tests/run-tests.sh
