#!/bin/sh
# Builds everything (program, stand-ins, tests) into bin/ and runs the tests under Mono and Xvfb.
set -e
cd "$(dirname "$0")"
dotnet build tests/NorvaVio.Tests.vbproj -nologo -v q
stubs/native/build.sh bin
stubs/serial/vports.sh
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
cd bin
# LANG gives Mono a multi-byte system code page (Encoding.Default), as a VFD message test needs.
xvfb-run -a -s "-screen 0 1280x1024x24" env LANG=C.UTF-8 LD_PRELOAD="$PWD/libptymodem.so" mono "$runner" NorvaVio.Tests.dll -noshadow
