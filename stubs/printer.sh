#!/bin/sh
# Stand-in for the printer (a device): a CUPS queue "Dummy" on this machine whose device is
# /dev/null, set as the default, so print previews and Print() run under Mono and every job is
# discarded. Needs cups-daemon and cups-client (installed by .ci/run). Run as root.
set -e
here=$(cd "$(dirname "$0")" && pwd)
if ! lpstat -r 2>/dev/null | grep -q "is running"; then
    sed -i 's/^#\?FileDevice .*/FileDevice Yes/' /etc/cups/cups-files.conf
    mkdir -p /run/cups
    cupsd
    i=0
    until lpstat -r 2>/dev/null | grep -q "is running" || [ $i -ge 20 ]; do sleep 0.5; i=$((i + 1)); done
fi
lpstat -p Dummy >/dev/null 2>&1 || lpadmin -p Dummy -E -v file:///dev/null -P "$here/dummy.ppd" 2>/dev/null
lpadmin -d Dummy
