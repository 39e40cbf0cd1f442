#!/usr/bin/env bash
# Starts JalneTix beside its device and printer stand-ins (see README.md). Run as root, after the
# Debian packages that .ci/run installs. Under xvfb-run unless a DISPLAY is set.
# TESTER_MODEL (v4, v60, v61, v63) and SWITCH_MODEL (948, 964) choose what the stand-in answers as.
set -u
cd "$(dirname "$0")"
dotnet build src/JalneTix.vbproj -v q -nologo || exit 1
. stubs/devices.sh 5000 "${TESTER_MODEL:-v63}" "${SWITCH_MODEL:-964}" || exit 1
trap stop_devices EXIT
bash stubs/printer.sh || exit 1
if [ -n "${DISPLAY:-}" ]; then run=(); else run=(xvfb-run -a); fi
"${run[@]}" env LD_PRELOAD="$JALNETIX_PRELOAD" mono src/bin/Debug/net48/JalneTix.exe
