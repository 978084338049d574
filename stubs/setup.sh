#!/usr/bin/env bash
# Gets this machine ready to build and test the plug-in: installs Debian's Mono (the plug-in
# targets net48 and runs under Mono) when it is missing. Safe to run again.
set -euo pipefail
SUDO=""; [ "$(id -u)" -eq 0 ] || SUDO=sudo
if ! dpkg -s mono-complete libgdiplus >/dev/null 2>&1; then
    $SUDO apt-get update -q
    DEBIAN_FRONTEND=noninteractive $SUDO apt-get install -y -q mono-complete libgdiplus
fi
