#!/bin/sh
# Stand-in for ElektroBasic's installer. Run in the folder ElektroBasic starts from: it copies
# 001_ElektroBasic/Data there as the folder named c:\MIBEVEL\ElektroBasic\Data (Mono keeps a
# drive-letter path as one name) and links every file and folder inside it under the full name
# the code uses (c:\MIBEVEL\ElektroBasic\Data\Prvky\, ...). It makes no licence file.
d='c:\MIBEVEL\ElektroBasic\Data'
rm -rf "$d"
cp -r "$(dirname "$0")/../001_ElektroBasic/Data" "$d"
(cd "$d" && find . -mindepth 1) | while read -r p; do
  p=${p#./}
  n="$d\\$(printf '%s' "$p" | tr / '\\')"
  ln -sfn "$d/$p" "$n"
  if [ -d "$d/$p" ]; then ln -sfn "$d/$p" "$n\\"; fi
done
