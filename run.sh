#!/usr/bin/env bash
# My Diet Diary under Mono, with its stand-ins (stubs/): "./run.sh start" starts the program and
# "./run.sh test" builds and runs the tests. What the machine lacks is installed from Debian's packages.
# Settings: the SQL Server stand-in's port is the one in src/app.config's connection strings; the
# diary's databases are kept in $DIARY_DATA (default: data/ beside this file).
set -euo pipefail
cd "$(dirname "$0")"
root=$PWD
mode=${1:-start}

packages="mono-runtime libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil
  libmono-system-configuration4.0-cil libmono-system-xml-linq4.0-cil xvfb"
missing=$(for p in $packages; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing >/dev/null
fi

build() { dotnet build "$1" -c Release -nologo -v quiet -clp:ErrorsOnly; }
build stubs/SqlServer/SqlServer.vbproj
build stubs/IExplore/IExplore.vbproj
if [ "$mode" = test ]; then build tests/MyDietDiary.Tests.vbproj; else build src/MyDietDiary.vbproj; fi

# Process.Start("IExplore.exe", address) finds this launcher on PATH.
browser=$root/stubs/IExplore/bin/launcher
mkdir -p "$browser"
printf '#!/bin/sh\nexec mono "%s" "$@"\n' "$root/stubs/IExplore/bin/Release/net48/IExplore.exe" > "$browser/IExplore.exe"
chmod +x "$browser/IExplore.exe"

if [ "$mode" = test ]; then
  work=$(mktemp -d)
  data=$work/data
  export XDG_CONFIG_HOME=$work/config XDG_DATA_HOME=$work/share
else
  data=${DIARY_DATA:-$root/data}
fi
port=$(grep -oP 'Data Source=127\.0\.0\.1,\K[0-9]+' src/app.config | head -n 1)
dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll "$port" "$data" "$root/src/Database" &
server=$!
xvfb=
trap 'kill $server $xvfb 2>/dev/null' EXIT
for _ in $(seq 50); do (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && break; sleep 0.2; done

if [ -z "${DISPLAY:-}" ]; then
  # Xvfb picks a free display and writes its number once it accepts connections.
  # -noreset: a client that closes does not reset the server while the next one connects.
  number=$(mktemp)
  Xvfb -displayfd 1 -screen 0 1024x768x24 -nolisten tcp -noreset >"$number" 2>/dev/null &
  xvfb=$!
  for _ in $(seq 100); do [ -s "$number" ] && break; sleep 0.1; done
  export DISPLAY=":$(head -n 1 "$number")"
fi

export PATH=$browser:$PATH MONO_IOMAP=all
if [ "$mode" = test ]; then
  cd "$work"
  mono "$root/tests/bin/Release/net48/MyDietDiary.Tests.exe"
else
  mono "$root/src/bin/Release/net48/My Diet Diary.exe"
fi
