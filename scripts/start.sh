#!/usr/bin/env bash
# Starts the program with its database (and a display of its own if there is none).
source "$(dirname "$0")/setup.sh"
cd 004_BrilaRo/src/bin/Debug/net48
exec mono BrilaRo.exe
