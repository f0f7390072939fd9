#!/bin/bash
# Starts the back-office stand-in (stubs/BackOfficeServer), then Pricing Adjuster under Mono; the
# stand-in ends when the program exits. The first argument is the stand-in's port (1433).
cd "$(dirname "$0")"
port=${1:-1433}
dotnet build -v q stubs/BackOfficeServer >/dev/null && dotnet build -v q src >/dev/null || exit 1
mono stubs/BackOfficeServer/bin/Debug/net48/BackOfficeServer.exe "$port" &
server=$!
trap 'kill $server' EXIT
until (exec 3<>/dev/tcp/127.0.0.1/"$port") 2>/dev/null; do sleep 0.2; done
MONO_IOMAP=all mono src/bin/Debug/net48/PricingAdjuster.exe
