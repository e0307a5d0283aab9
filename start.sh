#!/usr/bin/env bash
# Starts the program under the X display that is set. The SQL Server stand-in starts first,
# unless a server already listens on the port that the program's connection setting names;
# it keeps gestion_stock in data/ and stops with the program.
set -e
cd "$(dirname "$0")"
dotnet build -v q src/Gestiondestockinformatique > /dev/null
dotnet build -v q stubs/SqlServerStandIn > /dev/null
exe=src/Gestiondestockinformatique/bin/Debug/net48/Gestiondestockinformatique.exe
port=$(sed -n 's/.*Data Source=127\.0\.0\.1,\([0-9]*\).*/\1/p' "$exe.config")
if ! (exec 3<> "/dev/tcp/127.0.0.1/$port") 2> /dev/null; then
    mono stubs/SqlServerStandIn/bin/Debug/net48/SqlServerStandIn.exe data "$exe" &
    stand_in=$!
    trap 'kill $stand_in' EXIT
    until (exec 3<> "/dev/tcp/127.0.0.1/$port") 2> /dev/null; do sleep 0.2; done
fi
mono "$exe"
