#!/bin/bash
# Starts the back-office stand-in (stubs/BackOfficeServer), then Pricing Adjuster under Mono; the
# stand-in ends when the program exits. The first argument is the stand-in's port (1433).
cd "$(dirname "$0")"
dotnet build -v q stubs/BackOfficeServer >/dev/null && dotnet build -v q src >/dev/null || exit 1
exec 3< <(exec mono stubs/BackOfficeServer/bin/Debug/net48/BackOfficeServer.exe "${1:-1433}")
server=$!
trap 'kill $server' EXIT
# The stand-in says it listens once the registry points at it.
read -r ready <&3 && echo "$ready" || exit 1
MONO_IOMAP=all mono src/bin/Debug/net48/PricingAdjuster.exe
