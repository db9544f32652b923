#!/usr/bin/env bash
# Installs what LP needs where it is missing (Mono, WinForms, libgdiplus, Xvfb, sqlite3) and builds the program.
set -euo pipefail
cd "$(dirname "$0")"
packages="mono-devel libmono-system-windows-forms4.0-cil libgdiplus xvfb xauth sqlite3"
missing=""
for p in $packages; do
  dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"
done
if [ -n "$missing" ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y $missing
fi
dotnet build 002_LP/src/LP.vbproj -c Release -o build/LP -nologo -v q
