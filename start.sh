#!/bin/sh
# Starts a program by name (BNARHHCO …): the database up, a build when there is none, a display (Xvfb when
# there is none), then mono bin/SytaVan.exe PROGRAM. Without a name it lists the programs.
set -e
cd "$(dirname "$0")"
sh db/start.sh
[ -f bin/SytaVan.exe ] || dotnet build SytaVan.slnx -nologo -clp:ErrorsOnly
export MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a mono bin/SytaVan.exe "$@"
fi
exec mono bin/SytaVan.exe "$@"
