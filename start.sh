#!/usr/bin/env bash
# Starts Theme Manager under Xvfb against the stand-in server of stubs/Server, which serves the
# folder SITE (default stubs/Server/site) at 127.0.0.1:PORT (default 8750). NO_SERVER=1 starts
# the program with its settings pointed at that port but no server behind it.
set -eu
cd "$(dirname "$0")"
port=${PORT:-8750}
site=${SITE:-stubs/Server/site}
dotnet build src/ThemeManager.vbproj -nologo -v q
dotnet build stubs/Server/Server.vbproj -nologo -v q
if [ -z "${NO_SERVER:-}" ]; then
  mono stubs/Server/bin/Debug/net48/Server.exe "$port" "$site" &
  server=$!
  trap 'kill $server' EXIT
  sleep 1
fi
# The program's settings, pointed at this machine through its .exe.config.
sed -e "s#https://www.google.de#http://127.0.0.1:$port/#" \
    -e "s#https://skins.example/#http://127.0.0.1:$port/#" \
    -e "s#https://app-site.example/#http://127.0.0.1:$port/#" \
    src/App.config > src/bin/Debug/net48/ThemeManager.exe.config
mkdir -p "$HOME/Desktop"
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
  mono src/bin/Debug/net48/ThemeManager.exe
else
  xvfb-run -a mono src/bin/Debug/net48/ThemeManager.exe
fi
