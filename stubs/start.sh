#!/usr/bin/env bash
# Starts the program with its stand-ins: PostgreSQL, Xvfb where there is no display, and the
# WebAPI stand-in on the address in src/app.config with the data file given (default przyklad.xml).
set -e
cd "$(dirname "$0")/.."
. stubs/services.sh
dotnet build JK_Allegro_Oplaty_Prowizje_II.slnx -v q -nologo
url=$(grep -A1 'AllegroWebApiService" serializeAs' src/app.config | sed -n 's:.*<value>\(.*\)</value>.*:\1:p')
mono stubs/AllegroWebApi/bin/Debug/AllegroWebApi.exe "${1:-stubs/AllegroWebApi/przyklad.xml}" "$url" &
trap 'kill $!' EXIT
mono src/bin/Debug/JK_Allegro_Oplaty_Prowizje_II.exe
