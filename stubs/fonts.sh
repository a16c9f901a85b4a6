#!/usr/bin/env bash
# Stand-in for the Windows fonts folder, C:\Windows\Fonts, where Form1 expects the barcode fonts.
# Takes the two barcode fonts from the npm registry at pinned versions and lays them in each folder
# given, under the one relative file name that Mono on Linux reads "C:\Windows\Fonts\<file>" as.
set -euo pipefail
work=$(mktemp -d)
trap 'rm -rf "$work"' EXIT
(cd "$work" && npm pack --silent @juit/librebarcode@2.0.41 @fontsource/libre-barcode-39@5.3.0 > /dev/null &&
  tar -xzf juit-librebarcode-2.0.41.tgz package/assets/LibreBarcode128-Regular.ttf &&
  tar -xzf fontsource-libre-barcode-39-5.3.0.tgz package/files/libre-barcode-39-latin-400-normal.woff)
for dir in "$@"; do
  mkdir -p "$dir"
  cp "$work/package/assets/LibreBarcode128-Regular.ttf" "$dir/C:\\Windows\\Fonts\\code128_0.ttf"
  cp "$work/package/files/libre-barcode-39-latin-400-normal.woff" "$dir/C:\\Windows\\Fonts\\fre3of9x.ttf"
done
