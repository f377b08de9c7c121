#!/usr/bin/env bash
# Installs what is missing, builds, and runs the tests under Mono and Xvfb against a fresh copy of
# stubs/registry, the stand-in for the device's registry.
set -e
cd "$(dirname "$0")"
packages="mono-devel libmono-system-windows-forms4.0-cil xvfb xauth"
if ! dpkg -s $packages >/dev/null 2>&1; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y $packages
fi
dotnet build tests/DeviceApplication1.Tests.vbproj
registry=$(mktemp -d)
trap 'rm -rf "$registry"' EXIT
cp -r stubs/registry/. "$registry"
MONO_REGISTRY_PATH="$registry" xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/bin/Debug/net48/DeviceApplication1.Tests.dll -parallel none
