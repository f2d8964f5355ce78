#!/usr/bin/env bash
# Installe ce qu'il faut, construit le programme et ses tests, et lance les tests sous Mono et Xvfb.
set -eu
cd "$(dirname "$0")"
export DEBIAN_FRONTEND=noninteractive
apt-get update -q
apt-get install -y -q mono-complete xvfb xauth
dotnet build Tests.vbproj
cd bin/Debug/net48
xvfb-run -a -s "-screen 0 1024x768x24" mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" Tests.dll -noshadow
