#!/usr/bin/env bash
# Builds the program and the stand-ins in stubs/, starts the stand-ins, then runs the program on
# $DISPLAY (under Xvfb, with trayer's system tray, when there is none), or with "test" runs the
# tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
for h in api.translation.example app.example fy.translation.example; do
  grep -q "^127.0.0.1 $h\$" /etc/hosts || echo "127.0.0.1 $h" >> /etc/hosts
done
mkdir -p stubs/bin stubs/ftp/wwwroot/Upload/user
gcc -shared -fPIC -o stubs/bin/libuser32.so stubs/user32.c
export LD_LIBRARY_PATH=$PWD/stubs/bin${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}
cp stubs/result1.txt stubs/ftp/wwwroot/Upload/user/
dotnet build -nologo -v q stubs/TransService.vbproj -o stubs/bin
dotnet build -nologo -v q src
pids=()
trap 'kill "${pids[@]}" 2>/dev/null || true' EXIT
mono stubs/bin/TransService.exe > stubs/bin/TransService.log 2>&1 & pids+=($!)
/usr/bin/python3 -m pyftpdlib -p 21 -w -d stubs/ftp -u YOUR_FTP_USER -P YOUR_FTP_PASSWORD > stubs/bin/ftp.log 2>&1 & pids+=($!)
sleep 2
if [ "${1:-}" = test ]; then
  # Mono's WinForms at times hangs or crashes while a message box is open on a worker thread, as
  # the program's workers open theirs, and at times Xvfb's display can't be opened (together about
  # one run in twenty here); a failed run is run again.
  timeout 300 xvfb-run -a dotnet test tests || timeout 300 xvfb-run -a dotnet test tests
elif [ -n "${DISPLAY:-}" ]; then
  mono src/bin/Debug/net48/WindowsApplication1.exe
else
  xvfb-run -a sh -c 'trayer --edge bottom --align right & sleep 1; exec mono src/bin/Debug/net48/WindowsApplication1.exe'
fi
