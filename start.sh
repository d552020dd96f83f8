#!/usr/bin/env bash
# Builds the program and starts it with Mono under Xvfb, from the git-ignored working folder run/.
# The program's data paths (C:\MELDEVO-DATA\LAB-BT3\...) are plain file names in run/.
# Extra arguments are handed to xvfb-run's server, e.g. ./start.sh (none needed).
set -e
cd "$(dirname "$0")"
dotnet build src/LABBT03.vbproj -o run/bin
dotnet build stubs/explorer/explorer.vbproj -o run/explorer-bin
cd run
# The Windows Explorer stand-in: Mono runs an explorer.exe that lies in the working folder.
cp explorer-bin/explorer.exe .
# DLLcheck looks for the AD card's driver files as "<program folder>\libad4.dll", which here is a
# plain file name beside the program folder; the card itself is the stand-in in Stubs.dll.
touch 'bin\libad4.dll' 'bin\msvcr110.dll'

# The printer: a virtual PDF printer (CUPS with cups-pdf); printed PDFs land in run/PDF.
CUPSD=$(../.ci/pdf-printer PDF)
trap 'kill $CUPSD' EXIT

xvfb-run -a -s "-screen 0 1280x1024x24" mono bin/LAB-BT03-*.exe
