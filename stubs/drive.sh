#!/usr/bin/env bash
# Stand-in for the Windows drive C: (the code's c:\programdata\syvovex arcadebase\ paths in all
# their casings). DIR/C: is an exFAT image on a loop device mounted with exfat-fuse, so names meet
# case-insensitively as on Windows (fusefat corrupts SQLite files), and DIR/c: links to it. With --data the seven databases are made there from
# 002_RepairsDB/src/Schema.sql (the .accdb files are SQLite files, see stubs/OleDb.vb).
# Usage: stubs/drive.sh [--data] DIR [PROGRAM.exe [ARGS...]]   runs PROGRAM from DIR under mono
#        stubs/drive.sh --stop DIR                            unmounts DIR/C:
set -e
here=$(cd "$(dirname "$0")/.." && pwd)
if [ "$1" = --stop ]; then
  umount "$2/C:" 2>/dev/null || fusermount -u "$2/C:" 2>/dev/null || true
  for dev in $(losetup -j "$2/drive.img" -O NAME -n 2>/dev/null); do losetup -d "$dev"; done
  exit 0
fi
data=0
if [ "$1" = --data ]; then data=1; shift; fi
dir=$1; shift || true
mkdir -p "$dir"
dir=$(cd "$dir" && pwd)
if ! mountpoint -q "$dir/C:"; then
  mkdir -p "$dir/C:"
  [ -f "$dir/drive.img" ] || { dd if=/dev/zero of="$dir/drive.img" bs=1M count=256 status=none; mkfs.exfat "$dir/drive.img" >/dev/null; }
  mount.exfat-fuse "$(losetup -f --show "$dir/drive.img")" "$dir/C:" >/dev/null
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
  if [ -n "$DISPLAY" ]; then exec mono "$prog" "$@"; else exec xvfb-run -a mono "$prog" "$@"; fi
fi
