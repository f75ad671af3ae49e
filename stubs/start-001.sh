#!/usr/bin/env bash
# Stand-in kit: starts 001_EtherCATLinkUnitConsole with its stand-in link unit in one command:
#   stubs/start-001.sh                (on an existing DISPLAY)
#   xvfb-run -a stubs/start-001.sh
# See kit.sh for what it runs. Click Connect (COM1 is selected); closing 001 stops the rest.
set -eu
PROJ=001_EtherCATLinkUnitConsole/src/EtherCATLinkUnitConsole.vbproj
EXE=EtherCATLinkUnitConsole.exe
DEVICE=LinkUnitStandIn
DEVICE_ARGS=()
source "$(dirname "$0")/kit.sh"
