#!/usr/bin/env bash
# MT0205 を起動します（./run.sh）。./run.sh test はビルドして試験を実行します。
# PostgreSQL を起動し、データベースが無ければ stubs/db から作ります。画面が無い機械では Xvfb の上で動かします。
set -euo pipefail
cd "$(dirname "$0")"
stubs/db/setup.sh
export MONO_IOMAP=all FONTCONFIG_FILE="$PWD/stubs/fonts.conf"
if [ -z "${DISPLAY:-}" ]; then
  if [ ! -e /tmp/.X11-unix/X99 ]; then
    Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
    for _ in $(seq 50); do [ -e /tmp/.X11-unix/X99 ] && break; sleep 0.1; done
  fi
  export DISPLAY=:99
fi
if [ "${1:-}" = test ]; then
  dotnet test tests/MT0205.Tests.vbproj
else
  dotnet build src/MT0205.vbproj -c Release -v q -nologo -clp:ErrorsOnly
  cd src/bin/Release/net48
  exec mono MT0205.exe
fi
