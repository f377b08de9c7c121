#!/usr/bin/env bash
# Builds and starts DeviceApplication1 on the current DISPLAY. The device's registry is stood in for by
# Mono's file registry in build/registry, first copied from stubs/registry.
set -e
cd "$(dirname "$0")"
dotnet build src/DeviceApplication1.vbproj
[ -d build/registry ] || { mkdir -p build && cp -r stubs/registry build/registry; }
MONO_REGISTRY_PATH="$PWD/build/registry" exec mono src/bin/Debug/net48/DeviceApplication1.exe
