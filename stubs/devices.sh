#!/usr/bin/env bash
# Device stand-ins, not the program: builds the pty shim and the stand-ins, links the CS-27 probe
# to /dev/ttyS90 and the BAK reader to /dev/ttyS91 through socat, runs the given command with the
# shim preloaded (so Mono's SerialPort opens the ports), then stops them all.
set -eu
here=$(cd "$(dirname "$0")" && pwd)
gcc -shared -fPIC -O2 -o "$here/ptyshim.so" "$here/ptyshim.c" -ldl
dotnet build -v q -nologo "$here/Stubs.vbproj" -o "$here/bin/out" >/dev/null
pids=()
trap 'kill "${pids[@]}" 2>/dev/null || true' EXIT
for dev in cs27:90 bak:91; do
  rm -f "/tmp/${dev%:*}.dev" "/dev/ttyS${dev#*:}"
  socat "pty,raw,echo=0,link=/dev/ttyS${dev#*:}" "pty,raw,echo=0,link=/tmp/${dev%:*}.dev" & pids+=($!)
  while [ ! -e "/tmp/${dev%:*}.dev" ]; do sleep 0.1; done
  dotnet "$here/bin/out/Stubs.dll" "${dev%:*}" "/tmp/${dev%:*}.dev" & pids+=($!)
done
LD_PRELOAD="$here/ptyshim.so" "$@"
