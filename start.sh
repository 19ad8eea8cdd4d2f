#!/usr/bin/env bash
# Starts Beginner College under Mono on the display in DISPLAY, with the stand-ins (README).
source "$(dirname "$0")/stubs/standins.sh"
mono src/bin/Debug/net48/part.exe
