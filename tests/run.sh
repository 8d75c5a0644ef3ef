#!/bin/bash
# Builds every project and runs the tests under Mono, in a display of their own (Xvfb), with a
# registry and home folder of their own, so nothing of the user's is read or written.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build TalriVik.sln -nologo -v q -clp:ErrorsOnly
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472"
scratch=$(mktemp -d)
trap 'rm -rf "$scratch"' EXIT
# The runner is the program the tests run in, so talrivik.ini is read beside its copy.
cp -r "$runner" "$scratch/runner"
export HOME="$scratch" TMPDIR="$scratch" MONO_REGISTRY_PATH="$scratch/registry" LANG=en_GB.UTF-8
export LD_LIBRARY_PATH="$PWD/stubs/printer/bin${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
xvfb-run -a mono "$scratch/runner/xunit.console.exe" tests/*/bin/Debug/*.Tests.dll -noshadow "$@"
