#!/bin/bash
# Starts the program as a user would: the printer, the vendor's web site stand-in (the
# program's web proxy), then EzWagez; the stand-in ends when the program does.
cd "$(dirname "$0")/.."
dotnet build src -nologo -v q >/dev/null && dotnet build stubs/VendorSite -nologo -v q >/dev/null || exit 1
bash tools/printer.sh
PORT=${VENDORSITE_PORT:-8089}
mono stubs/VendorSite/bin/Debug/net48/VendorSite.exe "$PORT" &
SITE=$!
trap 'kill $SITE 2>/dev/null' EXIT
cd src/bin/Debug/net48
http_proxy=http://127.0.0.1:$PORT/ LANG=en_US.UTF-8 MONO_IOMAP=all mono EzWagez.exe
