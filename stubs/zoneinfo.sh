#!/usr/bin/env bash
# Stand-in for Windows' time zone names under Mono: makes a folder for TZDIR that holds links to
# the system's zones, plus the one Windows id that the code names, linked to America/Sao_Paulo,
# and prints its path.
set -euo pipefail
dir="${TMPDIR:-/tmp}/renrelia-zoneinfo"
mkdir -p "$dir"
for zone in /usr/share/zoneinfo/*; do ln -sfn "$zone" "$dir/$(basename "$zone")"; done
rm -f "$dir/zone.tab"
{ cat /usr/share/zoneinfo/zone.tab; printf 'BR\t-2332-04637\tE. South America Standard Time\n'; } > "$dir/zone.tab"
ln -sfn /usr/share/zoneinfo/America/Sao_Paulo "$dir/E. South America Standard Time"
echo "$dir"
