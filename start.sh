#!/usr/bin/env bash
# Builds the program, starts PostgreSQL and the SQL Server stand-in with the sample data, and
# starts the program under Mono on $DISPLAY, or on an Xvfb of its own when there is none.
set -euo pipefail
cd "$(dirname "$0")"
. ./env.sh
install_needs
dotnet build Pflegeprogramm.slnx -nologo -v q -clp:ErrorsOnly
# DOKUMENTENPFAD of the sample data.
mkdir -p /tmp/dokumente
trap stop_services EXIT
SAMPLE=--sample start_services
mono start/bin/Debug/net48/start.exe
