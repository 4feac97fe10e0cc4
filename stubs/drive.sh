#!/usr/bin/env bash
# Stand-in for the Windows drive C: (the code's c:\programdata\syvovex arcadebase\ paths in all
# their casings). DIR/C: is a FAT image mounted with fusefat, so names meet case-insensitively as
# on Windows, and DIR/c: links to it. With --data the seven databases are made there from
# 002_RepairsDB/src/Schema.sql (the .accdb files are SQLite files, see stubs/OleDb.vb).
# Usage: stubs/drive.sh [--data] DIR [PROGRAM.exe [ARGS...]]   runs PROGRAM from DIR under mono
#        stubs/drive.sh --stop DIR                            unmounts DIR/C:
set -e
here=$(cd "$(dirname "$0")/.." && pwd)
if [ "$1" = --stop ]; then
  fusermount -u "$2/C:" 2>/dev/null || umount "$2/C:" 2>/dev/null || true
  exit 0
fi
data=0
if [ "$1" = --data ]; then data=1; shift; fi
dir=$1; shift || true
mkdir -p "$dir"
dir=$(cd "$dir" && pwd)
if ! mountpoint -q "$dir/C:"; then
  mkdir -p "$dir/C:"
  [ -f "$dir/drive.img" ] || { dd if=/dev/zero of="$dir/drive.img" bs=1M count=256 status=none; mkfs.vfat -F 32 "$dir/drive.img" >/dev/null; }
  fusefat -o rw+ "$dir/drive.img" "$dir/C:" >/dev/null
fi
ln -sfn C: "$dir/c:"
home="$dir/C:/ProgramData/Syvovex ArcadeBase"
mkdir -p "$home"
if [ $data = 1 ]; then
  for db in Games Repairs Roms Settings Notes Datasheets Parts; do
    [ -s "$home/$db.accdb" ] || sqlite3 "$home/$db.accdb" < "$here/002_RepairsDB/src/Schema.sql"
  done
fi
if [ $# -gt 0 ]; then
  prog=$(cd "$(dirname "$1")" && pwd)/$(basename "$1"); shift
  cd "$dir"
  export MONO_IOMAP=all
  if [ -n "$DISPLAY" ]; then exec mono "$prog" "$@"; else exec xvfb-run -a mono "$prog" "$@"; fi
fi
