#!/usr/bin/env bash
# Starts SSD Tweaker on Linux as a user runs it: built for net48 and run under Mono, with Mono's
# registry (the machine hive under $MONO_REGISTRY_PATH, its keys made by stubs/windows-registry.sh),
# the Windows program stand-ins of stubs/ first on PATH and the licence stand-in behind http_proxy.
set -eu
cd "$(dirname "$0")"
dotnet build src -nologo -v q
export MONO_REGISTRY_PATH="${MONO_REGISTRY_PATH:-$HOME/.ssdtweaker/registry}"
export SSDTWEAKER_STUB_STATE="${SSDTWEAKER_STUB_STATE:-$HOME/.ssdtweaker}"
port="${LICENCE_PORT:-8765}"
bash stubs/windows-registry.sh
python3 stubs/licence-server.py "$port" &
licence=$!
trap 'kill $licence' EXIT
sleep 1
PATH="$PWD/stubs:$PATH" http_proxy="http://127.0.0.1:$port" mono src/bin/Debug/net48/SSDTweaker.exe
