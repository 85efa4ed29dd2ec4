#!/usr/bin/env bash
# Starts CricketCRM here under Mono: installs what is missing, builds if needed, lays out
# C:\powerdialer as /powerdialer and runs the program from a folder whose "c:" links to "/".
set -e
cd "$(dirname "$0")"

# What a new machine lacks.
need=""
command -v mono >/dev/null || need="$need mono-complete"
command -v sqlite3 >/dev/null || need="$need sqlite3"
if [ -z "$DISPLAY" ] && ! command -v xvfb-run >/dev/null; then need="$need xvfb xauth"; fi
[ -d /usr/share/fonts/truetype/liberation ] || need="$need fonts-liberation"
if [ -n "$need" ]; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y $need
fi

# The fonts (stubs/fonts.conf): Liberation Sans for "Microsoft Sans Serif".
cmp -s stubs/fonts.conf /etc/fonts/local.conf || cp stubs/fonts.conf /etc/fonts/local.conf

# The printer (stubs/printer.sh).
bash stubs/printer.sh >/dev/null

# Build if needed.
out=CricketCRM/src/bin/Debug/net48
if [ ! -f $out/CricketCRM.exe ] || [ -n "$(find CricketCRM My stubs -newer $out/CricketCRM.exe -type f -not -path '*/bin/*' -not -path '*/obj/*')" ]; then
  dotnet build CricketCRM/src/CricketCRM.vbproj
fi

# C:\powerdialer, with the list files and an empty list made from the schema.
pd=/powerdialer
mkdir -p $pd/bin $pd/clicktocall $pd/datalists $pd/logs $pd/apps
for f in searchlist lastresult lastresultbuttons; do
  [ -f $pd/bin/$f.txt ] || cp CricketCRM/data/$f.txt $pd/bin/
done
# The stand-ins for the softphone and the helper programs (stubs/Apps).
if [ ! -f /usr/local/bin/notepad.exe ] || [ stubs/Apps/Program.vb -nt /usr/local/bin/notepad.exe ]; then
  bash stubs/Apps/lay.sh
fi
if ! ls $pd/datalists/*.mdb >/dev/null 2>&1; then
  sqlite3 $pd/datalists/contacts.mdb < CricketCRM/data/contact1.sql
fi

cd $out
ln -sfn / c:
if [ -n "$DISPLAY" ]; then
  exec env MONO_IOMAP=all mono CricketCRM.exe
else
  exec env MONO_IOMAP=all xvfb-run -a mono CricketCRM.exe
fi
