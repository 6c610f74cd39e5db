#!/usr/bin/env bash
# Starts RenreLia under Mono on $DISPLAY, after bringing up the servers it needs (services.sh).
# STREAMER=name sets the user setting streamer (the signed-in viewer) for this run.
set -euo pipefail
cd "$(dirname "$0")"
bash services.sh
dotnet build src -v q -nologo
export TZDIR="$(bash stubs/zoneinfo.sh)" MONO_IOMAP=all
cd src/bin/Debug/net48
if [ -n "${STREAMER:-}" ]; then
  # Mono reads user settings from this file alone, named after the program's path, and empties
  # it when the program closes.
  dir="${XDG_DATA_HOME:-$HOME/.local/share}/RenreLia/RenreLia.exe_Url_$(printf 'file://%s' "$PWD/RenreLia.exe" | sha1sum | cut -c1-40)"
  mkdir -p "$dir"
  cat > "$dir/user.config" <<XML
<?xml version="1.0" encoding="utf-8"?>
<configuration>
  <userSettings>
    <RenreLia.My.MySettings>
      <setting name="streamer" serializeAs="String">
        <value>$STREAMER</value>
      </setting>
    </RenreLia.My.MySettings>
  </userSettings>
</configuration>
XML
fi
exec mono RenreLia.exe
