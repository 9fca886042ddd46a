#!/usr/bin/env bash
# Starts ChannelPlayerProHD under Mono: builds it, lays the data tree (data/channelHD) and the crawler
# databases into the working folder on first start, and runs it there, under Xvfb when no display is set.
#   ./start.sh [FOLDER]          run in FOLDER (default: ./run)
#   ./start.sh --prepare FOLDER  only lay the data tree and databases into FOLDER
set -e
here=$(cd "$(dirname "$0")" && pwd)

prepare() {
    mkdir -p "$1/D:"
    [ -e "$1/D:/channelHD" ] || cp -r "$here/data/channelHD" "$1/D:/"
    [ -e "$1/d:" ] || ln -s D: "$1/d:"
    # Mono's Image.FromFile checks File.Exists, which ignores MONO_IOMAP: the image the code opens by
    # its fixed Windows path is linked under that spelling too.
    img='D:\channelHD\Film name display\backimage.jpg'
    [ -e "$1/$img" ] || ln -s "D:/channelHD/Film name display/backimage.jpg" "$1/$img"
    for db in AddressBook crawl2 crawl3 crawl4; do
        [ -e "$1/D:/channelHD/Data/$db.mdb" ] || python3 -c 'import sqlite3, sys; sqlite3.connect(sys.argv[1]).executescript(open(sys.argv[2]).read())' "$1/D:/channelHD/Data/$db.mdb" "$here/data/schema.sql"
    done
}

if [ "$1" = "--prepare" ]; then prepare "$2"; exit 0; fi
work=$(mkdir -p "${1:-$here/run}" && cd "${1:-$here/run}" && pwd)
dotnet build "$here/src/ChannelPlayerProHD.vbproj" -nologo -v q
prepare "$work"
cd "$work"
export MONO_IOMAP=all LANG=en_US.UTF-8
exe="$here/src/bin/Debug/net48/ChannelPlayerProHD.exe"
if [ -n "$DISPLAY" ]; then exec mono "$exe"; else exec xvfb-run -a -s "-screen 0 1366x768x24" mono "$exe"; fi
