#!/usr/bin/env bash
# Builds LP, creates LP.db from LP.sql beside the program where it is missing, and starts LP under Mono.
set -euo pipefail
cd "$(dirname "$0")"
./setup.sh
cd build/LP
[ -f LP.db ] || sqlite3 LP.db < LP.sql
MONO_IOMAP=all exec mono LP.exe "$@"
