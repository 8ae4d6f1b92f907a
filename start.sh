#!/usr/bin/env bash
# Starts the example host with the control named as the first argument, on COM<n> (second argument, default 1).
# Needs an X display (DISPLAY) and Mono. The host runs in the folder run/, where the c:\skus files land.
set -euo pipefail
cd "$(dirname "$0")"
name=${1:?usage: bash start.sh CONTROL [COM number]}
com=${2:-1}
dotnet build host/ExampleHost.vbproj -v q -nologo >/dev/null
mkdir -p run
cd run
MONO_IOMAP=all mono ../host/bin/Debug/net48/ExampleHost.exe "$name" "$com"
