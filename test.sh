#!/bin/bash
# Builds the program and runs its tests under Xvfb (no X access control, its errors shown), with a throwaway HOME for the tests' files.
set -e
cd "$(dirname "$0")"
export NUGET_PACKAGES="${NUGET_PACKAGES:-$HOME/.nuget/packages}" DOTNET_CLI_HOME="${DOTNET_CLI_HOME:-$HOME}"
HOME=$(mktemp -d) MONO_IOMAP=all xvfb-run -a -e /dev/stderr -s "-ac -screen 0 1280x1024x24" dotnet test tests/RocketLeagueTweaks.Tests.vbproj
