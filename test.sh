#!/usr/bin/env bash
# Builds GALVOTOR with its tests and runs them under Mono and Xvfb. They get a HOME of their
# own, so Mono's registry (~/.mono/registry) and the working folder stay apart from a user's.
set -e
repo=$(cd "$(dirname "$0")" && pwd)
. "$repo/setup.sh"
dotnet build "$repo/tests/GALVOTOR.Tests" -nologo -v q
home=$(mktemp -d)
DOTNET_CLI_HOME=$HOME HOME=$home xvfb-run -a dotnet test "$repo/tests/GALVOTOR.Tests" --no-build
