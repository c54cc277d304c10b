#!/usr/bin/env bash
# Starts the program with its database (and a display of its own if there is none).
source "$(dirname "$0")/setup.sh"
cd BrilaRo/bin/Debug/net48
# The program's SMTP host setting points at the stand-in on this machine.
sed -i 's|<value>smtp.gmail.com</value>|<value>localhost</value>|' BrilaRo.exe.config
exec mono BrilaRo.exe
