#!/usr/bin/env bash
# MT0205 を起動します（./run.sh）。./run.sh test はビルドして試験を実行します。
# PostgreSQL を起動し、データベースが無ければ stubs/db から作ります。画面が無い機械では Xvfb の上で動かします
# （起動には :99 を、openbox があればウィンドウマネージャーと一緒に使い、試験には常にウィンドウマネージャー無しの :98 を使います）。
set -euo pipefail
cd "$(dirname "$0")"
stubs/db/setup.sh
export MONO_IOMAP=all FONTCONFIG_FILE="$PWD/stubs/fonts.conf"
xvfb() {
  local lock="/tmp/.X${1#:}-lock"
  local pid="" state=""
  [ -e "$lock" ] && pid=$(tr -d ' ' <"$lock")
  [ -n "$pid" ] && state=$(cut -d' ' -f3 "/proc/$pid/stat" 2>/dev/null || true)
  if [ -z "$state" ] || [ "$state" = Z ]; then
    rm -f "$lock" "/tmp/.X11-unix/X${1#:}"  # 前回の Xvfb が残したロックとソケット
    Xvfb "$1" -screen 0 1280x1024x24 >/dev/null 2>&1 &
    for _ in $(seq 50); do [ -e "/tmp/.X11-unix/X${1#:}" ] && break; sleep 0.1; done
    if [ "${2:-}" = wm ] && command -v openbox >/dev/null; then DISPLAY="$1" openbox >/dev/null 2>&1 & fi
  fi
  export DISPLAY="$1"
}
if [ "${1:-}" = test ]; then
  xvfb :98
  dotnet test tests/MT0205.Tests.vbproj
else
  [ -n "${DISPLAY:-}" ] || xvfb :99 wm
  dotnet build src/MT0205.vbproj -c Release -v q -nologo -clp:ErrorsOnly
  cd src/bin/Release/net48
  exec mono MT0205.exe
fi
