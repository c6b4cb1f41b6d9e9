#!/usr/bin/env bash
# Starts the stand-ins of the outside hosts on this machine (built by `dotnet build RalmeLix.slnx`):
#   LicenceServer on 127.0.0.2:3306 (App.config CallavioHost points the program at it; it always refuses)
#   FtpServer     on 127.0.0.1:2121 (App.config FtpServer), serving /tmp/ralmelix-stubs/ftp-root
#   GspProvider   on 127.0.0.1:8765 (GSP_PROVIDER_URL points the program and its helper at it)
#   DesktopOpener as xdg-open on the PATH (the desktop's opener, named by App.config Browser, that
#                 NavigateWebURL hands a link or document to): saves it into /tmp/ralmelix-stubs/opened
# Source it (`. scripts/start-stubs.sh`) so that GSP_PROVIDER_URL and PATH stay set for the program.
here="$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)"
mkdir -p /tmp/ralmelix-stubs
(cd /tmp/ralmelix-stubs && nohup mono "$here/stubs/LicenceServer/bin/Debug/LicenceServer.exe" 127.0.0.2 3306 >licence.log 2>&1 &)
(cd /tmp/ralmelix-stubs && nohup mono "$here/stubs/GspProvider/bin/Debug/GspProvider.exe" 8765 >gsp.log 2>&1 &)
(cd /tmp/ralmelix-stubs && nohup mono "$here/stubs/FtpServer/bin/Debug/FtpServer.exe" ftp-root 2121 >ftp.log 2>&1 &)
export GSP_PROVIDER_URL=http://127.0.0.1:8765
mkdir -p /tmp/ralmelix-stubs/bin
printf '#!/bin/sh\nexec mono "%s" "$@"\n' "$here/stubs/DesktopOpener/bin/Debug/DesktopOpener.exe" >/tmp/ralmelix-stubs/bin/xdg-open
chmod +x /tmp/ralmelix-stubs/bin/xdg-open
export OPENER_FOLDER=/tmp/ralmelix-stubs/opened
export PATH=/tmp/ralmelix-stubs/bin:$PATH
