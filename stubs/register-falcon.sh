#!/usr/bin/env bash
# Registers the stand-in simulator installation (stubs/falcon) as Falcon BMS 4.33 where Mono keeps
# HKEY_LOCAL_MACHINE: FalconLoc reads baseDir from that key.
set -e
dir="$(cd "$(dirname "$0")/falcon" && pwd)"
key="/etc/mono/registry/LocalMachine/software/benchmark sims/falcon bms 4.33"
mkdir -p "$key"
printf '<values>\n<value name="baseDir" type="string">%s</value>\n</values>\n' "$dir" > "$key/values.xml"
