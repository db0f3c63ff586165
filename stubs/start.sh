#!/usr/bin/env bash
# Startet DorsaNia mit den Stand-ins: PDF-Drucker (drucker.sh) und Herstellerserver als HTTP-Proxy.
set -e
cd "$(dirname "$0")/.."
bash stubs/drucker.sh >/dev/null
dotnet build src/DorsaNia.vbproj -v q -nologo >/dev/null
dotnet build stubs/Herstellerserver/Herstellerserver.vbproj -v q -nologo >/dev/null
PORT=${HERSTELLER_PORT:-8123}
mono stubs/Herstellerserver/bin/Debug/net48/Herstellerserver.exe "$PORT" "${HERSTELLER_VERSION:-1.0}" 20 >/dev/null &
trap "kill $! 2>/dev/null" EXIT
# Hilfe: Mono übergibt hilfe.chm (relativ zum aktuellen Ordner, dem des Programms) an xchm
export MONO_IOMAP=all http_proxy=http://127.0.0.1:$PORT MONO_HELP_VIEWER=xchm
cd src/bin/Debug/net48 && mono DorsaNia.exe
