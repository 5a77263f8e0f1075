#!/usr/bin/env bash
# Builds every part and runs all tests on a clean checkout; installs with apt what is missing
# and starts the services the tests use.
set -euo pipefail
cd "$(dirname "$0")"
SUDO=; [ "$(id -u)" = 0 ] || SUDO=sudo
pkgs="mono-complete xvfb libmono-sqlite4.0-cil libsqlite3-0 sqlite3 postgresql"
missing=$(for p in $pkgs; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
  $SUDO apt-get update -qq
  $SUDO env DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing
fi
bash 017_Kapitel/db/start-db.sh
export LANG=de_DE.UTF-8 MONO_IOMAP=all XDG_DATA_HOME="$(mktemp -d)"
dotnet build Backend.sln
# -noreset: Xvfb otherwise resets when the last client leaves, and a test starting just then finds no display.
xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" dotnet test Backend.sln --no-build -m:1
