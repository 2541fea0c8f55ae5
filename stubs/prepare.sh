#!/usr/bin/env bash
# Lays the stand-ins that the program reads from its working folder (the folder given) there:
# - the Windows fonts folder: under Mono "C:/Windows/Fonts/Consolab.ttf" and ".../Arialbd.ttf"
#   are paths below the working folder, so they link to Debian's DejaVu fonts (fonts-dejavu-core);
# - CallSearch's FCCdata.db: under Mono "c:\users\public\documents\CallSearch\FCCdata.db" is one
#   file name in the working folder, built with sqlite3 from stubs/fcc.sql.
set -e
here=$(cd "$(dirname "$0")" && pwd)
cd "$1"
mkdir -p C:/Windows/Fonts
ln -sf /usr/share/fonts/truetype/dejavu/DejaVuSansMono-Bold.ttf C:/Windows/Fonts/Consolab.ttf
ln -sf /usr/share/fonts/truetype/dejavu/DejaVuSans-Bold.ttf C:/Windows/Fonts/Arialbd.ttf
fcc='c:\users\public\documents\CallSearch\FCCdata.db'
rm -f "$fcc"
sqlite3 "$fcc" < "$here/fcc.sql"
