#!/usr/bin/env bash
# Stand-in for Windows' path handling. The forms open files as StartupPath + "\IMAGENS\DP016.jpg"
# and StartupPath + "\LORMETRA.sdf"; GDI+ and SQLite under Mono take that text as one file name,
# "<folder>\IMAGENS\DP016.jpg", beside the output folder. This links each such name to the real
# file, and gives IMAGENS\SELECT its other spelling, "select", as Windows' case-blind names do.
# Usage: stubs/link-windows-paths.sh OUTPUT_FOLDER
set -eu
out=$(cd "$1" && pwd)
link() { ln -sfn "$out/$2" "$out\\$1"; }
link LORMETRA.sdf LORMETRA.sdf
ln -sfn SELECT "$out/IMAGENS/select"
for f in "$out"/IMAGENS/*.jpg; do n=$(basename "$f"); link "IMAGENS\\$n" "IMAGENS/$n"; done
for f in "$out"/IMAGENS/SELECT/*.jpg; do
  n=$(basename "$f")
  link "IMAGENS\\SELECT\\$n" "IMAGENS/SELECT/$n"
  link "IMAGENS\\select\\$n" "IMAGENS/SELECT/$n"
done
