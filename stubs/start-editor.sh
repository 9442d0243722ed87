#!/usr/bin/env bash
# Starts the cave editor against its stand-in: the update version file served on 127.0.0.1 by
# Python's http.server.
set -e
here="$(cd "$(dirname "$0")" && pwd)"
port="${STUB_PORT:-8711}"
dotnet build "$here/../003_P2CC/src/App.vbproj" -v q -nologo
bin="$here/../003_P2CC/src/bin/Debug/net48"
sed -i "s#<value>https://drive.google.com/open?id=VERSION_FILE_ID</value>#<value>http://127.0.0.1:$port/editor-version.txt</value>#" "$bin/P2CC.exe.config"
python3 -m http.server --bind 127.0.0.1 "$port" --directory "$here/www" >/dev/null 2>&1 &
trap 'kill $!' EXIT
export MONO_IOMAP=all
cd "$bin" && mono P2CC.exe
