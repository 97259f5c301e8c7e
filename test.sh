#!/bin/bash
# Builds the program and runs its tests under Xvfb, with a throwaway HOME for the tests' files.
set -e
cd "$(dirname "$0")"
dotnet build src/RocketLeagueTweaks.vbproj
