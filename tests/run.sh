#!/usr/bin/env bash
# Builds the program and the tests, then runs the tests under Mono and Xvfb with a home folder
# that holds the registry seed from stubs/.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/Tests.vbproj -nologo -v q
home=$(mktemp -d)
mkdir -p "$home/.mono" && cp -r stubs/registry "$home/.mono/registry"
cd tests/bin/Debug/net48
HOME="$home" MONO_IOMAP=all xvfb-run -a mono Tests.exe
