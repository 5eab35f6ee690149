#!/usr/bin/env bash
# Starts the sales program under the user's display: the database first (as root), then the
# program, run by a copy of mono named belroZo so that the database tool sees a process of that name.
# Its options go to db/start-db.sh (--center: the central database of frmProTransOnline too).
set -euo pipefail
cd "$(dirname "$0")"
bash db/start-db.sh "$@"
dotnet build src -v q -nologo
cd src/bin/Debug
cp -f "$(readlink -f "$(command -v mono)")" belroZo
MONO_IOMAP=all exec ./belroZo belroZo.exe
