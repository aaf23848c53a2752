#!/usr/bin/env bash
# Starts the program on this machine with the sample shop's services (database, FTP, web server) running,
# under the user's display or, where there is none, a new Xvfb (screen :98, screenshot with `import -display :98 -window root x.png`).
set -uo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
EXE=oscEditor20/src/bin/Release/net48/oscEditor20.exe
[ -f "$EXE" ] || dotnet build oscEditor.sln -c Release -nologo -v q || exit 1
bash scripts/services.sh start || exit 1
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :98 -screen 0 1280x1024x24 -nolisten tcp >/dev/null 2>&1 & XPID=$!
  export DISPLAY=:98; sleep 1
fi
trap '[ -n "${XPID:-}" ] && kill $XPID 2>/dev/null; bash scripts/services.sh stop' EXIT
mono "$EXE"
