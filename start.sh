#!/usr/bin/env bash
# Starts the program against the stand-in eNotary service (stubs/): builds if needed, brings the
# stand-in up on localhost:8731, runs the program with stubs/eNotaryClient.exe.config beside it
# (under Xvfb where there is no display), and stops the stand-in when the program closes.
set -e
cd "$(dirname "$0")"
bin=eNotaryClient/bin/Debug/net48
dotnet build eNotaryClient.slnx
cp stubs/eNotaryClient.exe.config $bin/
mono stubs/bin/Debug/net48/eNotaryService.exe 8731 &
trap "kill $!" EXIT
if [ -n "$DISPLAY" ]; then mono $bin/eNotaryClient.exe; else xvfb-run -a mono $bin/eNotaryClient.exe; fi
