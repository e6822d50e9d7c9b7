#!/usr/bin/env bash
# Starts MyBusiness: builds it when a source is newer than the program, prepares its data folder,
# then runs it with Mono on $DISPLAY, or under xvfb-run where there is no display.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
exe="$here/src/bin/Release/net48/MyBusiness.exe"
if [ ! -f "$exe" ] || [ -n "$(find "$here/src" "$here/stubs" -path "$here/src/bin" -prune -o -path "$here/src/obj" -prune \
      -o -type f -newer "$exe" -print -quit)" ]; then
  dotnet build "$here/src/MyBusiness.vbproj" -c Release -nologo -v q
fi
# The data folder of the settings' defaults, with Store.mdb and the sample period database
# Business20XX.mdb made from their .sql files in src/ where they are missing.
data=/var/tmp/MyBusiness/BusinessServerData
mkdir -p "$data"/{Images,PDFInvoices,PDFDelivery,PDFOffer,Reports}
for db in Store Business20XX; do
  [ -f "$data/$db.mdb" ] || sqlite3 -bail "$data/$db.mdb" < "$here/src/$db.sql" || { rm -f "$data/$db.mdb"; exit 1; }
done
export PATH="$here/stubs/bin:$PATH" MONO_IOMAP=all
# The settings that hold program paths point at /var/tmp/MyBusiness/bin: this checkout's stand-ins.
mkdir -p /var/tmp/MyBusiness && ln -sfn "$here/stubs/bin" /var/tmp/MyBusiness/bin
if [ -n "${DISPLAY:-}" ]; then
  exec mono "$exe" "$@"
else
  exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe" "$@"
fi
