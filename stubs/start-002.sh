#!/usr/bin/env bash
# Stand-in kit: starts 002_Si3Wave with a stand-in servo driver (axes 00 and 01) in one command:
#   stubs/start-002.sh                (on an existing DISPLAY)
#   xvfb-run -a stubs/start-002.sh
# See kit.sh for what it runs; the mail-client and explorer stand-ins of stubs/path are on PATH. In
# 002's communication settings choose COM1 once (the automatic scan lists only the machine's real
# ports). Closing 002 stops the rest.
set -eu
PROJ=002_Si3Wave/src/Si3Wave.vbproj
EXE=Si3Wave.exe
DEVICE=ServoDriverStandIn
DEVICE_ARGS=(00 01)
source "$(dirname "$0")/kit.sh"
