#!/usr/bin/env bash
# Builds the stand-in helper programs (Program.vb) and lays them where the main window looks for
# them: Softphone.exe, listmanager.exe and reportbuilder.exe in /powerdialer/apps (C:\powerdialer\apps),
# explorer.exe and notepad.exe on the PATH (/usr/local/bin).
# Each is the same self-contained program; it plays the part its file name gives.
set -e
cd "$(dirname "$0")"
dotnet build -nologo -v q Apps.vbproj
mkbundle --simple -o bin/Apps.bundle bin/Debug/net48/Apps.exe -L /usr/lib/mono/4.5 \
  --machine-config /etc/mono/4.5/machine.config --config /etc/mono/config >/dev/null
mkdir -p /powerdialer/apps
for name in Softphone listmanager reportbuilder; do
  cp --remove-destination bin/Apps.bundle /powerdialer/apps/$name.exe
done
for name in explorer notepad; do
  cp --remove-destination bin/Apps.bundle /usr/local/bin/$name.exe
done
# The code names the report builder as C:\PowerDialer\apps: Linux tells the two spellings apart.
ln -sfn /powerdialer /PowerDialer
