#!/usr/bin/env bash
# Installs what is needed (Debian's Mono, Xvfb, a PDF printer and pdftotext to read what it printed), builds the program and its tests, runs the tests.
set -eu
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! command -v lpadmin >/dev/null || ! command -v pdftotext >/dev/null; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y mono-devel xvfb xauth cups printer-driver-cups-pdf poppler-utils
fi
# A print server of this run's own (one left from an earlier run may be ending): stop it, start afresh, wait for it.
pkill -x cupsd && while pgrep -x cupsd >/dev/null; do sleep 0.5; done
cupsd
for i in $(seq 60); do lpstat -r | grep -q "is running" && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || { lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd && lpadmin -d PDF; }
dotnet build Tests.vbproj
cd bin/Debug/net48
LANG=it_IT.UTF-8 MONO_IOMAP=all xvfb-run -a -s "-screen 0 1600x1000x24" \
  mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe Tests.dll -noshadow
