#!/usr/bin/env bash
# Builds and starts RenbeTro with the stand-ins it needs on a machine without Windows (README): the registration
# server stand-in on 127.0.0.1:1433, unless a server answers there, keeping its data in rayregdata.db beside this
# script; and the product stand-in beside RenbeTro.exe under the three products' names. A product's name as the
# argument is written to AppName.dll beside RenbeTro.exe, as the product's setup does, so that it is chosen at start.
set -euo pipefail
cd "$(dirname "$0")"
for project in src/RenbeTro.vbproj stubs/Product stubs/RegistrationServer; do
  dotnet build "$project" -c Release -nologo -v quiet
done
out=src/bin/Release/net48
for name in DordaFen_ERP ChequePulse ChequPulseSE18.1; do
  cp stubs/Product/bin/Release/net48/Product.exe "$out/$name.exe"
done
if [ $# -gt 0 ]; then echo "$1" > "$out/AppName.dll"; fi
listening() { (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; }
if ! listening; then
  dotnet stubs/RegistrationServer/bin/Release/net10.0/RegistrationServer.dll 1433 rayregdata.db src/rayregdata.sql > /dev/null &
  until listening; do sleep 0.2; done
fi
MONO_IOMAP=all exec mono "$out/RenbeTro.exe"
