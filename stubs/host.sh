#!/usr/bin/env bash
# Stand-in for the host shell that starts Bromsanp on a user's machine: it sets the language
# (HKEY_LOCAL_MACHINE\Software\torronix\Toolbox\Settings, value Language = engGB, kept by Mono as a
# file) and installs the shipped brake database into the common application data folder (/usr/share
# under Mono) when none is there. With --fresh it installs a fresh copy and empties TRUCK\.
set -e
top=$(cd "$(dirname "$0")/.." && pwd)
reg=/etc/mono/registry/LocalMachine/software/torronix/toolbox/settings
mkdir -p "$reg"
echo '<values><value name="Language" type="string">engGB</value></values>' > "$reg/values.xml"
db="/usr/share/Tech Tool/Toolbox/Brake"
mkdir -p "$db"
if [ "$1" = --fresh ]; then rm -rf "$db"/*; fi
[ -e "$db/brake.mdb" ] || cp "$top/src/Brake.MDB" "$db/brake.mdb"
