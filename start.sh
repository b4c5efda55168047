#!/usr/bin/env bash
# InClip をページの URL で起動する(stubs/ の代替部品を使う)。例: ./start.sh http://127.0.0.1:8000/page.html
set -e
cd "$(dirname "$0")"
dotnet build src/InClip.vbproj -nologo -v q
cd src/bin/Debug/net48
. ../../../../stubs/environment.sh
exec mono InClip.exe "$@"
