#!/usr/bin/env bash
# Starts the example host with the control named as the first argument, on COM<n> (second argument, default 1).
# Needs an X display (DISPLAY), Mono, socat and gcc. The host runs in the folder run/, where the c:\skus files land
# (data/skus/ gives their first contents). The serial line is a socat pty pair: run/COM<n> for the host, run/rig<n>
# for the rig stand-in, which logs the traffic to run/rig.log. Closing the window stops socat and the stand-in.
set -euo pipefail
cd "$(dirname "$0")"
export FONTCONFIG_FILE=$PWD/stubs/fonts/fonts.conf
name=${1:?usage: bash start.sh CONTROL [COM number]}
com=${2:-1}
dotnet build host/ExampleHost.vbproj -v q -nologo >/dev/null
dotnet build stubs/Rig/Rig.vbproj -v q -nologo >/dev/null
shim=$PWD/stubs/serial/ptyserial.so
[ "$shim" -nt stubs/serial/ptyserial.c ] || gcc -shared -fPIC -o "$shim" stubs/serial/ptyserial.c -ldl
mkdir -p "run/c:/skus"
[ -d data/skus ] && cp -rn data/skus/. "run/c:/skus/"
cd run
rm -f "COM$com" "rig$com"
socat -d -d pty,raw,echo=0,link="COM$com" pty,raw,echo=0,link="rig$com" 2>socat.log &
socat=$!
trap 'kill $socat ${rig:-} 2>/dev/null || true' EXIT
for _ in $(seq 50); do [ -e "COM$com" ] && [ -e "rig$com" ] && break; sleep 0.1; done
mono ../stubs/Rig/bin/Debug/net48/Rig.exe "$name" "rig$com" rig.log &
rig=$!
MONO_IOMAP=all LD_PRELOAD="$shim" mono ../host/bin/Debug/net48/ExampleHost.exe "$name" "$com"
