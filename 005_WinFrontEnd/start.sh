#!/bin/bash
# Starts the WebShop-Manager against the web shop service stand-in (stubs/WebShop) and stops the
# service when the program closes. Working folder: run/005 under the repo root (data kept between runs
# in run/005/webshop/App_Data/WebShop.xml). Port: WEBSHOP_PORT (default 8085).
set -e
root="$(cd "$(dirname "$0")/.." && pwd)"
port="${WEBSHOP_PORT:-8085}"
app="$root/005_WinFrontEnd/src/bin/Debug/net48"
svc="$root/stubs/WebShop/bin/Debug/net48"
[ -f "$app/WinFrontEnd.exe" ] || dotnet build "$root/005_WinFrontEnd/src/WinFrontEnd.vbproj" -v q
[ -f "$svc/WebShop.exe" ] || dotnet build "$root/stubs/WebShop/WebShop.vbproj" -v q
run="$root/run/005"
mkdir -p "$run/webshop/bin"
cp -r "$app"/. "$run/"
cp -rn "$root/stubs/WebShop/site"/. "$run/webshop/"
cp "$svc/WebShop.exe" "$run/webshop/bin/"
sed -i "s#http://localhost:[0-9]*/#http://localhost:$port/#" "$run/WinFrontEnd.exe.config"
cd "$run"
mono webshop/bin/WebShop.exe "$port" webshop &
svcpid=$!
trap 'kill $svcpid 2>/dev/null' EXIT
for i in $(seq 50); do
  (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && break
  sleep 0.2
done
LANG=de_DE.UTF-8 MONO_IOMAP=all mono WinFrontEnd.exe
