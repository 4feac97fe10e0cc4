#!/usr/bin/env bash
# Stand-in for the Windows drive C: (the code's c:/programdata/syvovex arcadebase/ paths in all
# their casings). The program's folder and C:/Backups lie on an exFAT image (a loop device mounted
# with exfat-fuse at DIR/.drive), so file names inside them meet case-insensitively as on Windows.
# Each casing of C:, ProgramData and the program's folder that the code names is a link to the one
# folder, so every path reaches a file through the same folder (exfat-fuse can serve stale data when
# one file is opened through two casings of its folder).
# With --data the seven databases are made there from RepairsDB/Schema.sql (the .accdb files
# are SQLite files, see stubs/OleDb.vb).
# Usage: stubs/drive.sh [--data] DIR [PROGRAM.exe [ARGS...]]   runs PROGRAM from DIR under mono
#        stubs/drive.sh --stop DIR                            unmounts DIR/.drive
set -e
here=$(cd "$(dirname "$0")/.." && pwd)
if [ "$1" = --stop ]; then
  umount "$2/.drive" 2>/dev/null || fusermount -u "$2/.drive" 2>/dev/null || true
  for dev in $(losetup -j "$2/drive.img" -O NAME -n 2>/dev/null); do losetup -d "$dev"; done
  exit 0
fi
data=0
if [ "$1" = --data ]; then data=1; shift; fi
dir=$1; shift || true
mkdir -p "$dir"
dir=$(cd "$dir" && pwd)
if ! mountpoint -q "$dir/.drive"; then
  mkdir -p "$dir/.drive"
  [ -f "$dir/drive.img" ] || { dd if=/dev/zero of="$dir/drive.img" bs=1M count=256 status=none; mkfs.exfat "$dir/drive.img" >/dev/null; }
  mount.exfat-fuse "$(losetup -f --show "$dir/drive.img")" "$dir/.drive" >/dev/null
fi
home="$dir/.drive/Syvovex ArcadeBase"
mkdir -p "$home" "$dir/.drive/Backups" "$dir/C:/ProgramData"
for name in "Syvovex ArcadeBase" "syvovex arcadebase" "Syvovex Arcadebase" "syvovex Arcadebase"; do
  ln -sfn "../../.drive/Syvovex ArcadeBase" "$dir/C:/ProgramData/$name"
done
ln -sfn ProgramData "$dir/C:/programdata"
ln -sfn ProgramData "$dir/C:/Programdata"
ln -sfn ../.drive/Backups "$dir/C:/Backups"
ln -sfn C: "$dir/c:"
if [ $data = 1 ]; then
  for db in Games Repairs Roms Settings Notes Datasheets Parts; do
    [ -s "$home/$db.accdb" ] || sqlite3 "$home/$db.accdb" < "$here/RepairsDB/Schema.sql"
  done
fi
if [ $# -gt 0 ]; then
  prog=$(cd "$(dirname "$1")" && pwd)/$(basename "$1"); shift
  cd "$dir"
  export FONTCONFIG_FILE=$here/stubs/fonts.conf
  if [ -n "$DISPLAY" ]; then exec mono "$prog" "$@"; else exec xvfb-run -a mono "$prog" "$@"; fi
fi
