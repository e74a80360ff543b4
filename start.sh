#!/bin/bash
# Starts Restoration Helper: builds it, copies it into run/, makes the database there from
# src/db/CalvaTor.sql when it is missing, and runs it under Mono (inside Xvfb when there is no display).
set -e
cd "$(dirname "$0")"
dotnet build src/RestorationHelper.vbproj -v q -nologo
mkdir -p run
cp -r src/bin/Debug/net48/. run/
cd run
# The program opens C:\CalvaTor\db\CalvaTor.sdf; under Mono that is one file of that name in the run folder.
[ -f 'C:\CalvaTor\db\CalvaTor.sdf' ] || sqlite3 'C:\CalvaTor\db\CalvaTor.sdf' < db/CalvaTor.sql
if [ -z "$DISPLAY" ]; then exec xvfb-run -a -s "-screen 0 1024x768x24" mono RestorationHelper.exe; else exec mono RestorationHelper.exe; fi
