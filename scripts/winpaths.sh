#!/usr/bin/env bash
# The program names its files with Windows paths ("Images\splash.png", StartupPath & "\SetConnetionString.txt"),
# which Mono on Linux takes as plain file names. For each file shipped in the output folder this makes the
# names the program asks for: "<dir>\<file>" beside it (relative to the working folder) and
# "<folder>\<dir>\<file>" in the folder above (relative to Application.StartupPath).
set -eu
out=$(cd "$1" && pwd)
base=$(basename "$out")
cd "$out"
find Images -type f 2>/dev/null | while read -r f; do
  win=${f//\//\\}
  ln -sfn "$out/$f" "$win"
  ln -sfn "$out/$f" "images${win#Images}"
  ln -sfn "$out/$f" "../$base\\$win"
done
# Item icons, sounds, the camera's placeholder images and the import templates are named from
# Application.StartupPath with doubled backslashes (StartupPath & "\\Aikawns\\A.png"), the icon by the item
# name's first letter in either case, and the templates with a trailing space, all of which Windows ignores.
find Aikawns -type f 2>/dev/null | while read -r f; do
  n=$(basename "$f")
  ln -sfn "$out/$f" "../$base\\\\Aikawns\\\\$n"
  ln -sfn "$out/$f" "../$base\\\\Aikawns\\\\${n,,}"
done
find Sound -type f 2>/dev/null | while read -r f; do ln -sfn "$out/$f" "../$base\\\\${f//\//\\\\}"; done
for f in No-Image-Found.png ErrorImage.jpg; do
  [ -e "$f" ] && ln -sfn "$out/$f" "../$base\\\\$f"
done
for n in Import_Item Import_Business; do
  [ -e "Images/$n.xlsx" ] && ln -sfn "$out/Images/$n.xlsx" "../$base\\\\Images\\\\$n.xlsx "
done
for f in SetConnetionString.txt; do
  [ -e "$f" ] && ln -sfn "$out/$f" "../$base\\$f"
done
find EMAIL SMS Report Taxation Agore -type f 2>/dev/null | while read -r f; do ln -sfn "$out/$f" "${f//\//\\}"; done
for f in Agore/*.wav; do [ -e "$f" ] && ln -sfn "$out/$f" "agore\\${f#Agore/}"; done
# The template designer spells four names "Email …" where the notify forms read "EMAIL …": one file on Windows.
for n in "Sale Invoice" "Business Balance" "Expenses" "Receipt"; do
  [ -e "EMAIL/EMAIL $n.rtf" ] && ln -sfn "$out/EMAIL/EMAIL $n.rtf" "EMAIL\\Email $n.rtf"
done
exit 0
