#!/bin/bash
# Builds the program, stubs and tests (FastQuizEN.sln) and runs the tests under Mono in Xvfb,
# with HOME (so My.Settings' user.config and the database) and the working folder in a fresh
# temporary folder for this run.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build FastQuizEN.sln -nologo -v quiet
runner="$(dotnet msbuild tests/FastQuizEN.Tests/FastQuizEN.Tests.vbproj -nologo -getProperty:Pkgxunit_runner_console)/tools/net472/xunit.console.exe"
home="$(mktemp -d)"
trap 'rm -rf "$home"' EXIT
tests="$PWD/tests/FastQuizEN.Tests/bin/Debug/net48/FastQuizEN.Tests.dll"
# Run from that folder too: the screens' exports are written to the working folder.
cd "$home"
env -u XDG_CONFIG_HOME -u XDG_DATA_HOME HOME="$home" \
    xvfb-run -a mono "$runner" "$tests" -parallel none "$@"
